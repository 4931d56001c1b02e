<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChaufforAfregning
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonGetIndberetninger = New System.Windows.Forms.Button()
        Me.ChaufforDataGridView = New System.Windows.Forms.DataGridView()
        Me.Navn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aflonningsform = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeskaftigGrad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vagter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FerieDage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sygedage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Korsel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kontant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Garantilon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BonusGrense = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BasisProvision = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BonusProvision = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BerAfregning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AktAfregning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aflonning = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpPeriodeStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpPeriodeSlut = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelBonusgrense = New System.Windows.Forms.Label()
        Me.LabelGarantilon = New System.Windows.Forms.Label()
        Me.LabelProvisionPct = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelBonusPct = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonCalculate = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonGetOverenskomst = New System.Windows.Forms.Button()
        Me.LabelGarantiReduktion = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelFerieDagLon = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelBonusReduktion = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelTimer = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelVagter = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaufforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsChaufforAfregning = New calvaNex.dsChaufforAfregning()
        Me.ChaufforTableAdapter = New calvaNex.dsChaufforAfregningTableAdapters.ChaufforTableAdapter()
        Me.TableAdapterManager = New calvaNex.dsChaufforAfregningTableAdapters.TableAdapterManager()
        Me.CheckBoxOmsatningDetaljer = New System.Windows.Forms.CheckBox()
        CType(Me.ChaufforDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsChaufforAfregning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonGetIndberetninger
        '
        Me.ButtonGetIndberetninger.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGetIndberetninger.Enabled = False
        Me.ButtonGetIndberetninger.Location = New System.Drawing.Point(1063, 48)
        Me.ButtonGetIndberetninger.Name = "ButtonGetIndberetninger"
        Me.ButtonGetIndberetninger.Size = New System.Drawing.Size(111, 23)
        Me.ButtonGetIndberetninger.TabIndex = 4
        Me.ButtonGetIndberetninger.Text = "&Hent indberetninger"
        Me.ButtonGetIndberetninger.UseVisualStyleBackColor = True
        '
        'ChaufforDataGridView
        '
        Me.ChaufforDataGridView.AllowUserToAddRows = False
        Me.ChaufforDataGridView.AllowUserToDeleteRows = False
        Me.ChaufforDataGridView.AllowUserToResizeRows = False
        Me.ChaufforDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChaufforDataGridView.AutoGenerateColumns = False
        Me.ChaufforDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChaufforDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Navn, Me.Aflonningsform, Me.BeskaftigGrad, Me.Vagter, Me.FerieDage, Me.Sygedage, Me.Timer, Me.DataGridViewTextBoxColumn5, Me.Korsel, Me.Kontant, Me.Flex, Me.DataGridViewTextBoxColumn6, Me.Garantilon, Me.BonusGrense, Me.BasisProvision, Me.BonusProvision, Me.BerAfregning, Me.AktAfregning, Me.DataGridViewTextBoxColumn1, Me.Aflonning})
        Me.ChaufforDataGridView.DataSource = Me.ChaufforBindingSource
        Me.ChaufforDataGridView.Location = New System.Drawing.Point(12, 158)
        Me.ChaufforDataGridView.Name = "ChaufforDataGridView"
        Me.ChaufforDataGridView.RowHeadersVisible = False
        Me.ChaufforDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChaufforDataGridView.Size = New System.Drawing.Size(1180, 513)
        Me.ChaufforDataGridView.TabIndex = 6
        '
        'Navn
        '
        Me.Navn.DataPropertyName = "Navn"
        Me.Navn.HeaderText = "Navn"
        Me.Navn.Name = "Navn"
        Me.Navn.ReadOnly = True
        Me.Navn.Width = 150
        '
        'Aflonningsform
        '
        Me.Aflonningsform.DataPropertyName = "Aflonningsform"
        Me.Aflonningsform.HeaderText = "Aflønningsform"
        Me.Aflonningsform.Name = "Aflonningsform"
        Me.Aflonningsform.ReadOnly = True
        '
        'BeskaftigGrad
        '
        Me.BeskaftigGrad.DataPropertyName = "BeskaftigGrad"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.BeskaftigGrad.DefaultCellStyle = DataGridViewCellStyle1
        Me.BeskaftigGrad.HeaderText = "Beskæft."
        Me.BeskaftigGrad.Name = "BeskaftigGrad"
        Me.BeskaftigGrad.ReadOnly = True
        Me.BeskaftigGrad.Width = 60
        '
        'Vagter
        '
        Me.Vagter.DataPropertyName = "Vagter"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.Vagter.DefaultCellStyle = DataGridViewCellStyle2
        Me.Vagter.HeaderText = "V"
        Me.Vagter.Name = "Vagter"
        Me.Vagter.Width = 30
        '
        'FerieDage
        '
        Me.FerieDage.DataPropertyName = "FerieDage"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        Me.FerieDage.DefaultCellStyle = DataGridViewCellStyle3
        Me.FerieDage.HeaderText = "F"
        Me.FerieDage.Name = "FerieDage"
        Me.FerieDage.Width = 30
        '
        'Sygedage
        '
        Me.Sygedage.DataPropertyName = "Sygedage"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        Me.Sygedage.DefaultCellStyle = DataGridViewCellStyle4
        Me.Sygedage.HeaderText = "S"
        Me.Sygedage.Name = "Sygedage"
        Me.Sygedage.Width = 30
        '
        'Timer
        '
        Me.Timer.DataPropertyName = "Timer"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.Timer.DefaultCellStyle = DataGridViewCellStyle5
        Me.Timer.HeaderText = "Timer"
        Me.Timer.Name = "Timer"
        Me.Timer.ReadOnly = True
        Me.Timer.Width = 60
        '
        'Korsel
        '
        Me.Korsel.DataPropertyName = "Korsel"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.Korsel.DefaultCellStyle = DataGridViewCellStyle6
        Me.Korsel.HeaderText = "Kørsel"
        Me.Korsel.Name = "Korsel"
        Me.Korsel.ReadOnly = True
        Me.Korsel.Visible = False
        Me.Korsel.Width = 80
        '
        'Kontant
        '
        Me.Kontant.DataPropertyName = "Kontant"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.Kontant.DefaultCellStyle = DataGridViewCellStyle7
        Me.Kontant.HeaderText = "Kontant"
        Me.Kontant.Name = "Kontant"
        Me.Kontant.ReadOnly = True
        Me.Kontant.Visible = False
        Me.Kontant.Width = 80
        '
        'Flex
        '
        Me.Flex.DataPropertyName = "Flex"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.Flex.DefaultCellStyle = DataGridViewCellStyle8
        Me.Flex.HeaderText = "Flex"
        Me.Flex.Name = "Flex"
        Me.Flex.ReadOnly = True
        Me.Flex.Visible = False
        Me.Flex.Width = 80
        '
        'Garantilon
        '
        Me.Garantilon.DataPropertyName = "Garantilon"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.Garantilon.DefaultCellStyle = DataGridViewCellStyle9
        Me.Garantilon.HeaderText = "Basisløn"
        Me.Garantilon.Name = "Garantilon"
        Me.Garantilon.ReadOnly = True
        Me.Garantilon.Width = 80
        '
        'BonusGrense
        '
        Me.BonusGrense.DataPropertyName = "BonusGrense"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.BonusGrense.DefaultCellStyle = DataGridViewCellStyle10
        Me.BonusGrense.HeaderText = "Bonusmål"
        Me.BonusGrense.Name = "BonusGrense"
        Me.BonusGrense.ReadOnly = True
        Me.BonusGrense.Width = 80
        '
        'BasisProvision
        '
        Me.BasisProvision.DataPropertyName = "BasisProvision"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.BasisProvision.DefaultCellStyle = DataGridViewCellStyle11
        Me.BasisProvision.HeaderText = "Provision"
        Me.BasisProvision.Name = "BasisProvision"
        Me.BasisProvision.Width = 80
        '
        'BonusProvision
        '
        Me.BonusProvision.DataPropertyName = "BonusProvision"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.BonusProvision.DefaultCellStyle = DataGridViewCellStyle12
        Me.BonusProvision.HeaderText = "Bonus"
        Me.BonusProvision.Name = "BonusProvision"
        Me.BonusProvision.Width = 80
        '
        'BerAfregning
        '
        Me.BerAfregning.DataPropertyName = "BerAfregning"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.BerAfregning.DefaultCellStyle = DataGridViewCellStyle13
        Me.BerAfregning.HeaderText = "Beregnet"
        Me.BerAfregning.Name = "BerAfregning"
        Me.BerAfregning.ReadOnly = True
        Me.BerAfregning.Width = 80
        '
        'AktAfregning
        '
        Me.AktAfregning.DataPropertyName = "AktAfregning"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle14.Format = "N2"
        Me.AktAfregning.DefaultCellStyle = DataGridViewCellStyle14
        Me.AktAfregning.HeaderText = "Løn"
        Me.AktAfregning.Name = "AktAfregning"
        Me.AktAfregning.ReadOnly = True
        Me.AktAfregning.Width = 80
        '
        'Aflonning
        '
        Me.Aflonning.DataPropertyName = "Aflonning"
        Me.Aflonning.HeaderText = "Aflonning"
        Me.Aflonning.Name = "Aflonning"
        Me.Aflonning.Visible = False
        '
        'dtpPeriodeStart
        '
        Me.dtpPeriodeStart.CustomFormat = "dddd dd-MM-yyyy"
        Me.dtpPeriodeStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPeriodeStart.Location = New System.Drawing.Point(68, 12)
        Me.dtpPeriodeStart.Name = "dtpPeriodeStart"
        Me.dtpPeriodeStart.Size = New System.Drawing.Size(134, 20)
        Me.dtpPeriodeStart.TabIndex = 7
        '
        'dtpPeriodeSlut
        '
        Me.dtpPeriodeSlut.CustomFormat = "dddd dd-MM-yyyy"
        Me.dtpPeriodeSlut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPeriodeSlut.Location = New System.Drawing.Point(208, 12)
        Me.dtpPeriodeSlut.Name = "dtpPeriodeSlut"
        Me.dtpPeriodeSlut.Size = New System.Drawing.Size(134, 20)
        Me.dtpPeriodeSlut.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Periode"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Basisløn"
        '
        'LabelBonusgrense
        '
        Me.LabelBonusgrense.AutoSize = True
        Me.LabelBonusgrense.ForeColor = System.Drawing.Color.Blue
        Me.LabelBonusgrense.Location = New System.Drawing.Point(65, 48)
        Me.LabelBonusgrense.Name = "LabelBonusgrense"
        Me.LabelBonusgrense.Size = New System.Drawing.Size(55, 13)
        Me.LabelBonusgrense.TabIndex = 12
        Me.LabelBonusgrense.Text = "12.345,67"
        '
        'LabelGarantilon
        '
        Me.LabelGarantilon.AutoSize = True
        Me.LabelGarantilon.ForeColor = System.Drawing.Color.Blue
        Me.LabelGarantilon.Location = New System.Drawing.Point(65, 25)
        Me.LabelGarantilon.Name = "LabelGarantilon"
        Me.LabelGarantilon.Size = New System.Drawing.Size(55, 13)
        Me.LabelGarantilon.TabIndex = 13
        Me.LabelGarantilon.Text = "12.345,67"
        '
        'LabelProvisionPct
        '
        Me.LabelProvisionPct.AutoSize = True
        Me.LabelProvisionPct.ForeColor = System.Drawing.Color.Blue
        Me.LabelProvisionPct.Location = New System.Drawing.Point(507, 25)
        Me.LabelProvisionPct.Name = "LabelProvisionPct"
        Me.LabelProvisionPct.Size = New System.Drawing.Size(55, 13)
        Me.LabelProvisionPct.TabIndex = 14
        Me.LabelProvisionPct.Text = "12.345,67"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(431, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Provisionspct"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(431, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Bonuspct"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Bonusmål"
        '
        'LabelBonusPct
        '
        Me.LabelBonusPct.AutoSize = True
        Me.LabelBonusPct.ForeColor = System.Drawing.Color.Blue
        Me.LabelBonusPct.Location = New System.Drawing.Point(507, 48)
        Me.LabelBonusPct.Name = "LabelBonusPct"
        Me.LabelBonusPct.Size = New System.Drawing.Size(55, 13)
        Me.LabelBonusPct.TabIndex = 18
        Me.LabelBonusPct.Text = "12.345,67"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ButtonCalculate)
        Me.GroupBox1.Controls.Add(Me.ButtonGetIndberetninger)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ButtonGetOverenskomst)
        Me.GroupBox1.Controls.Add(Me.LabelGarantiReduktion)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.LabelFerieDagLon)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LabelBonusReduktion)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LabelTimer)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.LabelVagter)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LabelBonusPct)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LabelBonusgrense)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.LabelGarantilon)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.LabelProvisionPct)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1180, 114)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Overenskomst"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(135, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "12.345,67"
        '
        'ButtonCalculate
        '
        Me.ButtonCalculate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCalculate.Enabled = False
        Me.ButtonCalculate.Location = New System.Drawing.Point(1063, 77)
        Me.ButtonCalculate.Name = "ButtonCalculate"
        Me.ButtonCalculate.Size = New System.Drawing.Size(111, 23)
        Me.ButtonCalculate.TabIndex = 24
        Me.ButtonCalculate.Text = "&Beregn"
        Me.ButtonCalculate.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(135, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "12.345,67"
        '
        'ButtonGetOverenskomst
        '
        Me.ButtonGetOverenskomst.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGetOverenskomst.Location = New System.Drawing.Point(1063, 19)
        Me.ButtonGetOverenskomst.Name = "ButtonGetOverenskomst"
        Me.ButtonGetOverenskomst.Size = New System.Drawing.Size(111, 23)
        Me.ButtonGetOverenskomst.TabIndex = 30
        Me.ButtonGetOverenskomst.Text = "Hent &overenskomst"
        Me.ButtonGetOverenskomst.UseVisualStyleBackColor = True
        '
        'LabelGarantiReduktion
        '
        Me.LabelGarantiReduktion.AutoSize = True
        Me.LabelGarantiReduktion.ForeColor = System.Drawing.Color.Blue
        Me.LabelGarantiReduktion.Location = New System.Drawing.Point(339, 25)
        Me.LabelGarantiReduktion.Name = "LabelGarantiReduktion"
        Me.LabelGarantiReduktion.Size = New System.Drawing.Size(55, 13)
        Me.LabelGarantiReduktion.TabIndex = 29
        Me.LabelGarantiReduktion.Text = "12.345,67"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(248, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Garantireduktion"
        '
        'LabelFerieDagLon
        '
        Me.LabelFerieDagLon.AutoSize = True
        Me.LabelFerieDagLon.ForeColor = System.Drawing.Color.Blue
        Me.LabelFerieDagLon.Location = New System.Drawing.Point(674, 25)
        Me.LabelFerieDagLon.Name = "LabelFerieDagLon"
        Me.LabelFerieDagLon.Size = New System.Drawing.Size(55, 13)
        Me.LabelFerieDagLon.TabIndex = 27
        Me.LabelFerieDagLon.Text = "12.345,67"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(603, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Ferie dagløn"
        '
        'LabelBonusReduktion
        '
        Me.LabelBonusReduktion.AutoSize = True
        Me.LabelBonusReduktion.ForeColor = System.Drawing.Color.Blue
        Me.LabelBonusReduktion.Location = New System.Drawing.Point(339, 48)
        Me.LabelBonusReduktion.Name = "LabelBonusReduktion"
        Me.LabelBonusReduktion.Size = New System.Drawing.Size(55, 13)
        Me.LabelBonusReduktion.TabIndex = 25
        Me.LabelBonusReduktion.Text = "12.345,67"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(248, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Bonusreduktion"
        '
        'LabelTimer
        '
        Me.LabelTimer.AutoSize = True
        Me.LabelTimer.ForeColor = System.Drawing.Color.Blue
        Me.LabelTimer.Location = New System.Drawing.Point(832, 48)
        Me.LabelTimer.Name = "LabelTimer"
        Me.LabelTimer.Size = New System.Drawing.Size(55, 13)
        Me.LabelTimer.TabIndex = 23
        Me.LabelTimer.Text = "12.345,67"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(788, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Timer"
        '
        'LabelVagter
        '
        Me.LabelVagter.AutoSize = True
        Me.LabelVagter.ForeColor = System.Drawing.Color.Blue
        Me.LabelVagter.Location = New System.Drawing.Point(832, 25)
        Me.LabelVagter.Name = "LabelVagter"
        Me.LabelVagter.Size = New System.Drawing.Size(55, 13)
        Me.LabelVagter.TabIndex = 21
        Me.LabelVagter.Text = "12.345,67"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(788, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Vagter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(367, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Label2"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 677)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1180, 10)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 23
        Me.ProgressBar1.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Timelon"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn5.HeaderText = "Timeløn"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Omsatning"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn6.HeaderText = "Omsætning"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ChaufforID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ChaufforID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'ChaufforBindingSource
        '
        Me.ChaufforBindingSource.DataMember = "Chauffor"
        Me.ChaufforBindingSource.DataSource = Me.DsChaufforAfregning
        '
        'DsChaufforAfregning
        '
        Me.DsChaufforAfregning.DataSetName = "dsChaufforAfregning"
        Me.DsChaufforAfregning.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChaufforTableAdapter
        '
        Me.ChaufforTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsChaufforAfregningTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CheckBoxOmsatningDetaljer
        '
        Me.CheckBoxOmsatningDetaljer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxOmsatningDetaljer.AutoSize = True
        Me.CheckBoxOmsatningDetaljer.Location = New System.Drawing.Point(1051, 14)
        Me.CheckBoxOmsatningDetaljer.Name = "CheckBoxOmsatningDetaljer"
        Me.CheckBoxOmsatningDetaljer.Size = New System.Drawing.Size(141, 17)
        Me.CheckBoxOmsatningDetaljer.TabIndex = 33
        Me.CheckBoxOmsatningDetaljer.Text = "Vis detaljeret omsætning"
        Me.CheckBoxOmsatningDetaljer.UseVisualStyleBackColor = True
        '
        'FormChaufforAfregning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1204, 699)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBoxOmsatningDetaljer)
        Me.Controls.Add(Me.ChaufforDataGridView)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpPeriodeSlut)
        Me.Controls.Add(Me.dtpPeriodeStart)
        Me.Name = "FormChaufforAfregning"
        Me.ShowInTaskbar = False
        Me.Text = "Lønberegner"
        CType(Me.ChaufforDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsChaufforAfregning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGetIndberetninger As System.Windows.Forms.Button
    Friend WithEvents DsChaufforAfregning As calvaNex.dsChaufforAfregning
    Friend WithEvents ChaufforBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforTableAdapter As calvaNex.dsChaufforAfregningTableAdapters.ChaufforTableAdapter
    Friend WithEvents TableAdapterManager As calvaNex.dsChaufforAfregningTableAdapters.TableAdapterManager
    Friend WithEvents ChaufforDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents dtpPeriodeStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpPeriodeSlut As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelBonusgrense As System.Windows.Forms.Label
    Friend WithEvents LabelGarantilon As System.Windows.Forms.Label
    Friend WithEvents LabelProvisionPct As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelBonusPct As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelTimer As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelVagter As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelBonusReduktion As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelFerieDagLon As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelGarantiReduktion As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonGetOverenskomst As System.Windows.Forms.Button
    Friend WithEvents ButtonCalculate As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Navn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aflonningsform As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeskaftigGrad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vagter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FerieDage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sygedage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Korsel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kontant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Garantilon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BonusGrense As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BasisProvision As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BonusProvision As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BerAfregning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AktAfregning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aflonning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxOmsatningDetaljer As System.Windows.Forms.CheckBox
End Class
