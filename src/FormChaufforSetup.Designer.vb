<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChaufforSetup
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
        Dim UgeVagterLabel As System.Windows.Forms.Label
        Dim UgeTimerLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonRediger = New System.Windows.Forms.Button()
        Me.ChaufforDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaufforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsChaufforSetup = New calvaNex.dsChaufforSetup()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BeregnLonCheckBox = New System.Windows.Forms.CheckBox()
        Me.RadioButtonBasisLon = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.UgeVagterTextBox = New System.Windows.Forms.TextBox()
        Me.UgeTimerTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxTimeSats = New System.Windows.Forms.ComboBox()
        Me.ChaufforTimeSatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButtonProvision = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonPassword = New System.Windows.Forms.Button()
        Me.ButtonAfmeld = New System.Windows.Forms.Button()
        Me.ButtonTilslut = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ChaufforLoginBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButtonTimelon = New System.Windows.Forms.RadioButton()
        Me.ChaufforListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AfregningsformLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.KmProvisionLabel1 = New System.Windows.Forms.Label()
        Me.ProvisionLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.AndetTimeSatsTypeLabel1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VarkstedTimeSatsTypeLabel1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ChKilometerSatserDataGridView = New System.Windows.Forms.DataGridView()
        Me.ChAfregningGruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatstypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChKilometerSatserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KorselTimeSatsTypeLabel1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FastTimeSatsLabel1 = New System.Windows.Forms.Label()
        Me.FastKilometerSatsLabel1 = New System.Windows.Forms.Label()
        Me.ButtonNyChauffoer = New System.Windows.Forms.Button()
        Me.ButtonDeaktiverChauffor = New System.Windows.Forms.Button()
        Me.ChAfregningGruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChKilometerSatserTableAdapter = New calvaNex.dsChaufforSetupTableAdapters.chKilometerSatserTableAdapter()
        Me.ChaufforListTableAdapter = New calvaNex.dsChaufforSetupTableAdapters.ChaufforListTableAdapter()
        Me.ChaufforTableAdapter = New calvaNex.dsChaufforSetupTableAdapters.ChaufforTableAdapter()
        Me.ChAfregningGruppeTableAdapter = New calvaNex.dsChaufforSetupTableAdapters.chAfregningGruppeTableAdapter()
        Me.ChaufforLoginTableAdapter = New calvaNex.dsChaufforSetupTableAdapters.ChaufforLoginTableAdapter()
        Me.TableAdapterManager = New calvaNex.dsChaufforSetupTableAdapters.TableAdapterManager()
        Me.ChaufforTimeSatsTableAdapter = New calvaNex.dsChaufforSetupTableAdapters.ChaufforTimeSatsTableAdapter()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HideOmsatningCheckBox = New System.Windows.Forms.CheckBox()
        UgeVagterLabel = New System.Windows.Forms.Label()
        UgeTimerLabel = New System.Windows.Forms.Label()
        CType(Me.ChaufforDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsChaufforSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ChaufforTimeSatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ChaufforLoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChaufforListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ChKilometerSatserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChKilometerSatserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ChAfregningGruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UgeVagterLabel
        '
        UgeVagterLabel.AutoSize = True
        UgeVagterLabel.Location = New System.Drawing.Point(13, 22)
        UgeVagterLabel.Name = "UgeVagterLabel"
        UgeVagterLabel.Size = New System.Drawing.Size(38, 13)
        UgeVagterLabel.TabIndex = 35
        UgeVagterLabel.Text = "Vagter"
        '
        'UgeTimerLabel
        '
        UgeTimerLabel.AutoSize = True
        UgeTimerLabel.Location = New System.Drawing.Point(13, 48)
        UgeTimerLabel.Name = "UgeTimerLabel"
        UgeTimerLabel.Size = New System.Drawing.Size(33, 13)
        UgeTimerLabel.TabIndex = 36
        UgeTimerLabel.Text = "Timer"
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(777, 513)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 0
        Me.ButtonGem.Text = "&Luk"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonRediger
        '
        Me.ButtonRediger.Enabled = False
        Me.ButtonRediger.Location = New System.Drawing.Point(586, 513)
        Me.ButtonRediger.Name = "ButtonRediger"
        Me.ButtonRediger.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRediger.TabIndex = 1
        Me.ButtonRediger.Text = "&Redigér"
        Me.ButtonRediger.UseVisualStyleBackColor = True
        Me.ButtonRediger.Visible = False
        '
        'ChaufforDataGridView
        '
        Me.ChaufforDataGridView.AllowUserToAddRows = False
        Me.ChaufforDataGridView.AllowUserToDeleteRows = False
        Me.ChaufforDataGridView.AllowUserToResizeColumns = False
        Me.ChaufforDataGridView.AllowUserToResizeRows = False
        Me.ChaufforDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChaufforDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChaufforDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ChaufforDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChaufforDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.ChaufforDataGridView.DataSource = Me.ChaufforBindingSource
        Me.ChaufforDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.ChaufforDataGridView.MultiSelect = False
        Me.ChaufforDataGridView.Name = "ChaufforDataGridView"
        Me.ChaufforDataGridView.ReadOnly = True
        Me.ChaufforDataGridView.RowHeadersVisible = False
        Me.ChaufforDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChaufforDataGridView.Size = New System.Drawing.Size(220, 494)
        Me.ChaufforDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ChaufforNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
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
        Me.ChaufforBindingSource.DataSource = Me.DsChaufforSetup
        '
        'DsChaufforSetup
        '
        Me.DsChaufforSetup.DataSetName = "dsChaufforSetup"
        Me.DsChaufforSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.HideOmsatningCheckBox)
        Me.GroupBox1.Controls.Add(Me.BeregnLonCheckBox)
        Me.GroupBox1.Controls.Add(Me.RadioButtonBasisLon)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTimeSats)
        Me.GroupBox1.Controls.Add(Me.RadioButtonProvision)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.RadioButtonTimelon)
        Me.GroupBox1.Location = New System.Drawing.Point(238, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(614, 271)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Afregning"
        '
        'BeregnLonCheckBox
        '
        Me.BeregnLonCheckBox.AutoSize = True
        Me.BeregnLonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ChaufforBindingSource, "BeregnLon", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.BeregnLonCheckBox.Location = New System.Drawing.Point(408, 112)
        Me.BeregnLonCheckBox.Name = "BeregnLonCheckBox"
        Me.BeregnLonCheckBox.Size = New System.Drawing.Size(77, 17)
        Me.BeregnLonCheckBox.TabIndex = 40
        Me.BeregnLonCheckBox.Text = "Beregn løn"
        Me.BeregnLonCheckBox.UseVisualStyleBackColor = True
        '
        'RadioButtonBasisLon
        '
        Me.RadioButtonBasisLon.AutoSize = True
        Me.RadioButtonBasisLon.Location = New System.Drawing.Point(10, 29)
        Me.RadioButtonBasisLon.Name = "RadioButtonBasisLon"
        Me.RadioButtonBasisLon.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonBasisLon.TabIndex = 39
        Me.RadioButtonBasisLon.TabStop = True
        Me.RadioButtonBasisLon.Text = "Basisløn"
        Me.RadioButtonBasisLon.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.UgeVagterTextBox)
        Me.GroupBox6.Controls.Add(UgeTimerLabel)
        Me.GroupBox6.Controls.Add(UgeVagterLabel)
        Me.GroupBox6.Controls.Add(Me.UgeTimerTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(408, 29)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(194, 77)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ugentlig arbejdstid"
        '
        'UgeVagterTextBox
        '
        Me.UgeVagterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforBindingSource, "UgeVagter", True))
        Me.UgeVagterTextBox.Location = New System.Drawing.Point(78, 19)
        Me.UgeVagterTextBox.Name = "UgeVagterTextBox"
        Me.UgeVagterTextBox.Size = New System.Drawing.Size(52, 20)
        Me.UgeVagterTextBox.TabIndex = 36
        '
        'UgeTimerTextBox
        '
        Me.UgeTimerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforBindingSource, "UgeTimer", True))
        Me.UgeTimerTextBox.Location = New System.Drawing.Point(78, 45)
        Me.UgeTimerTextBox.Name = "UgeTimerTextBox"
        Me.UgeTimerTextBox.Size = New System.Drawing.Size(52, 20)
        Me.UgeTimerTextBox.TabIndex = 37
        '
        'ComboBoxTimeSats
        '
        Me.ComboBoxTimeSats.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxTimeSats.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxTimeSats.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ChaufforBindingSource, "FastTimeSats", True))
        Me.ComboBoxTimeSats.DataSource = Me.ChaufforTimeSatsBindingSource
        Me.ComboBoxTimeSats.DisplayMember = "Satstype"
        Me.ComboBoxTimeSats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTimeSats.FormattingEnabled = True
        Me.ComboBoxTimeSats.Location = New System.Drawing.Point(93, 58)
        Me.ComboBoxTimeSats.Name = "ComboBoxTimeSats"
        Me.ComboBoxTimeSats.Size = New System.Drawing.Size(236, 21)
        Me.ComboBoxTimeSats.TabIndex = 35
        Me.ComboBoxTimeSats.ValueMember = "SatsTypeID"
        '
        'ChaufforTimeSatsBindingSource
        '
        Me.ChaufforTimeSatsBindingSource.DataMember = "ChaufforTimeSats"
        Me.ChaufforTimeSatsBindingSource.DataSource = Me.DsChaufforSetup
        '
        'RadioButtonProvision
        '
        Me.RadioButtonProvision.AutoSize = True
        Me.RadioButtonProvision.Location = New System.Drawing.Point(10, 89)
        Me.RadioButtonProvision.Name = "RadioButtonProvision"
        Me.RadioButtonProvision.Size = New System.Drawing.Size(68, 17)
        Me.RadioButtonProvision.TabIndex = 34
        Me.RadioButtonProvision.TabStop = True
        Me.RadioButtonProvision.Text = "Provision"
        Me.RadioButtonProvision.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonPassword)
        Me.GroupBox2.Controls.Add(Me.ButtonAfmeld)
        Me.GroupBox2.Controls.Add(Me.ButtonTilslut)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(93, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(509, 79)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Login"
        '
        'ButtonPassword
        '
        Me.ButtonPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPassword.Location = New System.Drawing.Point(428, 44)
        Me.ButtonPassword.Name = "ButtonPassword"
        Me.ButtonPassword.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPassword.TabIndex = 6
        Me.ButtonPassword.Text = "&Password"
        Me.ButtonPassword.UseVisualStyleBackColor = True
        '
        'ButtonAfmeld
        '
        Me.ButtonAfmeld.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAfmeld.Location = New System.Drawing.Point(347, 44)
        Me.ButtonAfmeld.Name = "ButtonAfmeld"
        Me.ButtonAfmeld.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAfmeld.TabIndex = 5
        Me.ButtonAfmeld.Text = "&Afmeld"
        Me.ButtonAfmeld.UseVisualStyleBackColor = True
        '
        'ButtonTilslut
        '
        Me.ButtonTilslut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonTilslut.Location = New System.Drawing.Point(266, 44)
        Me.ButtonTilslut.Name = "ButtonTilslut"
        Me.ButtonTilslut.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTilslut.TabIndex = 4
        Me.ButtonTilslut.Text = "&Tilslut"
        Me.ButtonTilslut.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforLoginBindingSource, "Password", True))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(72, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Label5"
        '
        'ChaufforLoginBindingSource
        '
        Me.ChaufforLoginBindingSource.DataMember = "ChaufforLogin"
        Me.ChaufforLoginBindingSource.DataSource = Me.DsChaufforSetup
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforLoginBindingSource, "UserNavn", True))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(72, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Brugernavn"
        '
        'RadioButtonTimelon
        '
        Me.RadioButtonTimelon.AutoSize = True
        Me.RadioButtonTimelon.Location = New System.Drawing.Point(10, 59)
        Me.RadioButtonTimelon.Name = "RadioButtonTimelon"
        Me.RadioButtonTimelon.Size = New System.Drawing.Size(62, 17)
        Me.RadioButtonTimelon.TabIndex = 33
        Me.RadioButtonTimelon.TabStop = True
        Me.RadioButtonTimelon.Text = "Timeløn"
        Me.RadioButtonTimelon.UseVisualStyleBackColor = True
        '
        'ChaufforListBindingSource
        '
        Me.ChaufforListBindingSource.DataMember = "ChaufforList"
        Me.ChaufforListBindingSource.DataSource = Me.DsChaufforSetup
        '
        'AfregningsformLabel1
        '
        Me.AfregningsformLabel1.AutoSize = True
        Me.AfregningsformLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "Afregningsform", True))
        Me.AfregningsformLabel1.Enabled = False
        Me.AfregningsformLabel1.ForeColor = System.Drawing.Color.Blue
        Me.AfregningsformLabel1.Location = New System.Drawing.Point(238, 296)
        Me.AfregningsformLabel1.Name = "AfregningsformLabel1"
        Me.AfregningsformLabel1.Size = New System.Drawing.Size(77, 13)
        Me.AfregningsformLabel1.TabIndex = 31
        Me.AfregningsformLabel1.Text = "Afregningsform"
        Me.AfregningsformLabel1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.KmProvisionLabel1)
        Me.GroupBox3.Controls.Add(Me.ProvisionLabel1)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(238, 428)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(261, 78)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Provision"
        Me.GroupBox3.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "ProvisionID", True))
        Me.TextBox6.Location = New System.Drawing.Point(186, 24)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(39, 20)
        Me.TextBox6.TabIndex = 9
        Me.TextBox6.Visible = False
        '
        'KmProvisionLabel1
        '
        Me.KmProvisionLabel1.AutoSize = True
        Me.KmProvisionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "kmProvision", True))
        Me.KmProvisionLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KmProvisionLabel1.Location = New System.Drawing.Point(106, 49)
        Me.KmProvisionLabel1.Name = "KmProvisionLabel1"
        Me.KmProvisionLabel1.Size = New System.Drawing.Size(65, 13)
        Me.KmProvisionLabel1.TabIndex = 8
        Me.KmProvisionLabel1.Text = "KmProvision"
        '
        'ProvisionLabel1
        '
        Me.ProvisionLabel1.AutoSize = True
        Me.ProvisionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "Provision", True))
        Me.ProvisionLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ProvisionLabel1.Location = New System.Drawing.Point(106, 27)
        Me.ProvisionLabel1.Name = "ProvisionLabel1"
        Me.ProvisionLabel1.Size = New System.Drawing.Size(74, 13)
        Me.ProvisionLabel1.TabIndex = 7
        Me.ProvisionLabel1.Text = "Provisionssats"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Provisionssats"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.TextBox3)
        Me.GroupBox5.Controls.Add(Me.AndetTimeSatsTypeLabel1)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.VarkstedTimeSatsTypeLabel1)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.ChKilometerSatserDataGridView)
        Me.GroupBox5.Controls.Add(Me.KorselTimeSatsTypeLabel1)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(505, 320)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(346, 186)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rekvirentbestemt"
        Me.GroupBox5.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "AndetTimeSatsTypeID", True))
        Me.TextBox5.Location = New System.Drawing.Point(267, 161)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(39, 20)
        Me.TextBox5.TabIndex = 30
        Me.TextBox5.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "VarkstedTimeSatsTypeID", True))
        Me.TextBox4.Location = New System.Drawing.Point(267, 139)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(39, 20)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "KorselTimeSatsTypeID", True))
        Me.TextBox3.Location = New System.Drawing.Point(267, 117)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(39, 20)
        Me.TextBox3.TabIndex = 28
        Me.TextBox3.Visible = False
        '
        'AndetTimeSatsTypeLabel1
        '
        Me.AndetTimeSatsTypeLabel1.AutoSize = True
        Me.AndetTimeSatsTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "AndetTimeSatsType", True))
        Me.AndetTimeSatsTypeLabel1.ForeColor = System.Drawing.Color.Blue
        Me.AndetTimeSatsTypeLabel1.Location = New System.Drawing.Point(138, 164)
        Me.AndetTimeSatsTypeLabel1.Name = "AndetTimeSatsTypeLabel1"
        Me.AndetTimeSatsTypeLabel1.Size = New System.Drawing.Size(103, 13)
        Me.AndetTimeSatsTypeLabel1.TabIndex = 27
        Me.AndetTimeSatsTypeLabel1.Text = "AndetTimeSatsType"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Timesats andet"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Timesats værksted"
        '
        'VarkstedTimeSatsTypeLabel1
        '
        Me.VarkstedTimeSatsTypeLabel1.AutoSize = True
        Me.VarkstedTimeSatsTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "VarkstedTimeSatsType", True))
        Me.VarkstedTimeSatsTypeLabel1.ForeColor = System.Drawing.Color.Blue
        Me.VarkstedTimeSatsTypeLabel1.Location = New System.Drawing.Point(138, 142)
        Me.VarkstedTimeSatsTypeLabel1.Name = "VarkstedTimeSatsTypeLabel1"
        Me.VarkstedTimeSatsTypeLabel1.Size = New System.Drawing.Size(123, 13)
        Me.VarkstedTimeSatsTypeLabel1.TabIndex = 26
        Me.VarkstedTimeSatsTypeLabel1.Text = "VarkestedTimeSatsType"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Kilometersats"
        '
        'ChKilometerSatserDataGridView
        '
        Me.ChKilometerSatserDataGridView.AllowUserToAddRows = False
        Me.ChKilometerSatserDataGridView.AllowUserToDeleteRows = False
        Me.ChKilometerSatserDataGridView.AllowUserToResizeColumns = False
        Me.ChKilometerSatserDataGridView.AllowUserToResizeRows = False
        Me.ChKilometerSatserDataGridView.AutoGenerateColumns = False
        Me.ChKilometerSatserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChKilometerSatserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ChAfregningGruppeDataGridViewTextBoxColumn, Me.SatstypeDataGridViewTextBoxColumn})
        Me.ChKilometerSatserDataGridView.DataSource = Me.ChKilometerSatserBindingSource
        Me.ChKilometerSatserDataGridView.Location = New System.Drawing.Point(81, 19)
        Me.ChKilometerSatserDataGridView.MultiSelect = False
        Me.ChKilometerSatserDataGridView.Name = "ChKilometerSatserDataGridView"
        Me.ChKilometerSatserDataGridView.ReadOnly = True
        Me.ChKilometerSatserDataGridView.RowHeadersVisible = False
        Me.ChKilometerSatserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChKilometerSatserDataGridView.Size = New System.Drawing.Size(340, 88)
        Me.ChKilometerSatserDataGridView.TabIndex = 13
        '
        'ChAfregningGruppeDataGridViewTextBoxColumn
        '
        Me.ChAfregningGruppeDataGridViewTextBoxColumn.DataPropertyName = "chAfregningGruppe"
        Me.ChAfregningGruppeDataGridViewTextBoxColumn.HeaderText = "Km Gruppe"
        Me.ChAfregningGruppeDataGridViewTextBoxColumn.Name = "ChAfregningGruppeDataGridViewTextBoxColumn"
        Me.ChAfregningGruppeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ChAfregningGruppeDataGridViewTextBoxColumn.Width = 137
        '
        'SatstypeDataGridViewTextBoxColumn
        '
        Me.SatstypeDataGridViewTextBoxColumn.DataPropertyName = "Satstype"
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        Me.SatstypeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.SatstypeDataGridViewTextBoxColumn.HeaderText = "Sats"
        Me.SatstypeDataGridViewTextBoxColumn.Name = "SatstypeDataGridViewTextBoxColumn"
        Me.SatstypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.SatstypeDataGridViewTextBoxColumn.Width = 200
        '
        'ChKilometerSatserBindingSource
        '
        Me.ChKilometerSatserBindingSource.DataMember = "chKilometerSatser"
        Me.ChKilometerSatserBindingSource.DataSource = Me.DsChaufforSetup
        '
        'KorselTimeSatsTypeLabel1
        '
        Me.KorselTimeSatsTypeLabel1.AutoSize = True
        Me.KorselTimeSatsTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "KorselTimeSatsType", True))
        Me.KorselTimeSatsTypeLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KorselTimeSatsTypeLabel1.Location = New System.Drawing.Point(138, 120)
        Me.KorselTimeSatsTypeLabel1.Name = "KorselTimeSatsTypeLabel1"
        Me.KorselTimeSatsTypeLabel1.Size = New System.Drawing.Size(104, 13)
        Me.KorselTimeSatsTypeLabel1.TabIndex = 25
        Me.KorselTimeSatsTypeLabel1.Text = "KorselTimeSatsType"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Timesats kørsel"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.FastTimeSatsLabel1)
        Me.GroupBox4.Controls.Add(Me.FastKilometerSatsLabel1)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(238, 348)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(261, 74)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Faste afregninger"
        Me.GroupBox4.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "FastKilometerSatsID", True))
        Me.TextBox2.Location = New System.Drawing.Point(442, 45)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(43, 20)
        Me.TextBox2.TabIndex = 28
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "FastTimeSatsID", True))
        Me.TextBox1.Location = New System.Drawing.Point(442, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(43, 20)
        Me.TextBox1.TabIndex = 27
        Me.TextBox1.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Timeafregning"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Kilometerafregning"
        '
        'FastTimeSatsLabel1
        '
        Me.FastTimeSatsLabel1.AutoSize = True
        Me.FastTimeSatsLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "FastTimeSats", True))
        Me.FastTimeSatsLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FastTimeSatsLabel1.Location = New System.Drawing.Point(106, 25)
        Me.FastTimeSatsLabel1.Name = "FastTimeSatsLabel1"
        Me.FastTimeSatsLabel1.Size = New System.Drawing.Size(71, 13)
        Me.FastTimeSatsLabel1.TabIndex = 26
        Me.FastTimeSatsLabel1.Text = "FastTimeSats"
        '
        'FastKilometerSatsLabel1
        '
        Me.FastKilometerSatsLabel1.AutoSize = True
        Me.FastKilometerSatsLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "FastKilometerSats", True))
        Me.FastKilometerSatsLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FastKilometerSatsLabel1.Location = New System.Drawing.Point(106, 48)
        Me.FastKilometerSatsLabel1.Name = "FastKilometerSatsLabel1"
        Me.FastKilometerSatsLabel1.Size = New System.Drawing.Size(91, 13)
        Me.FastKilometerSatsLabel1.TabIndex = 24
        Me.FastKilometerSatsLabel1.Text = "FastKilometerSats"
        '
        'ButtonNyChauffoer
        '
        Me.ButtonNyChauffoer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonNyChauffoer.Location = New System.Drawing.Point(12, 511)
        Me.ButtonNyChauffoer.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonNyChauffoer.Name = "ButtonNyChauffoer"
        Me.ButtonNyChauffoer.Size = New System.Drawing.Size(76, 23)
        Me.ButtonNyChauffoer.TabIndex = 6
        Me.ButtonNyChauffoer.Text = "Ny"
        Me.ButtonNyChauffoer.UseVisualStyleBackColor = True
        '
        'ButtonDeaktiverChauffor
        '
        Me.ButtonDeaktiverChauffor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeaktiverChauffor.Location = New System.Drawing.Point(156, 511)
        Me.ButtonDeaktiverChauffor.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonDeaktiverChauffor.Name = "ButtonDeaktiverChauffor"
        Me.ButtonDeaktiverChauffor.Size = New System.Drawing.Size(76, 23)
        Me.ButtonDeaktiverChauffor.TabIndex = 7
        Me.ButtonDeaktiverChauffor.Text = "Deaktivér"
        Me.ButtonDeaktiverChauffor.UseVisualStyleBackColor = True
        '
        'ChAfregningGruppeBindingSource
        '
        Me.ChAfregningGruppeBindingSource.DataMember = "chAfregningGruppe"
        Me.ChAfregningGruppeBindingSource.DataSource = Me.DsChaufforSetup
        '
        'ChKilometerSatserTableAdapter
        '
        Me.ChKilometerSatserTableAdapter.ClearBeforeFill = True
        '
        'ChaufforListTableAdapter
        '
        Me.ChaufforListTableAdapter.ClearBeforeFill = True
        '
        'ChaufforTableAdapter
        '
        Me.ChaufforTableAdapter.ClearBeforeFill = True
        '
        'ChAfregningGruppeTableAdapter
        '
        Me.ChAfregningGruppeTableAdapter.ClearBeforeFill = True
        '
        'ChaufforLoginTableAdapter
        '
        Me.ChaufforLoginTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ChaufforKorselTimeSatserTableAdapter = Nothing
        Me.TableAdapterManager.ChaufforTableAdapter = Me.ChaufforTableAdapter
        Me.TableAdapterManager.chKilometerSatserEditTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsChaufforSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserTableAdapter = Nothing
        '
        'ChaufforTimeSatsTableAdapter
        '
        Me.ChaufforTimeSatsTableAdapter.ClearBeforeFill = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ChaufforListBindingSource, "ChaufforNavn", True))
        Me.Label6.Enabled = False
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(238, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'HideOmsatningCheckBox
        '
        Me.HideOmsatningCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ChaufforBindingSource, "HideOmsatning", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.HideOmsatningCheckBox.Location = New System.Drawing.Point(408, 135)
        Me.HideOmsatningCheckBox.Name = "HideOmsatningCheckBox"
        Me.HideOmsatningCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.HideOmsatningCheckBox.TabIndex = 41
        Me.HideOmsatningCheckBox.Text = "Skjul omsætning"
        Me.HideOmsatningCheckBox.UseVisualStyleBackColor = True
        '
        'FormChaufforSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 545)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonDeaktiverChauffor)
        Me.Controls.Add(Me.ButtonNyChauffoer)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ChaufforDataGridView)
        Me.Controls.Add(Me.AfregningsformLabel1)
        Me.Controls.Add(Me.ButtonRediger)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormChaufforSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chauffører"
        CType(Me.ChaufforDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsChaufforSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.ChaufforTimeSatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ChaufforLoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChaufforListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ChKilometerSatserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChKilometerSatserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ChAfregningGruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonRediger As System.Windows.Forms.Button
    Friend WithEvents DsChaufforSetup As calvaNex.dsChaufforSetup
    Friend WithEvents ChaufforDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonPassword As System.Windows.Forms.Button
    Friend WithEvents ButtonAfmeld As System.Windows.Forms.Button
    Friend WithEvents ButtonTilslut As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChKilometerSatserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChKilometerSatserTableAdapter As calvaNex.dsChaufforSetupTableAdapters.chKilometerSatserTableAdapter
    Friend WithEvents ChKilometerSatserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChaufforListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforListTableAdapter As calvaNex.dsChaufforSetupTableAdapters.ChaufforListTableAdapter
    Friend WithEvents KorselTimeSatsTypeLabel1 As System.Windows.Forms.Label
    Friend WithEvents FastKilometerSatsLabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents KmProvisionLabel1 As System.Windows.Forms.Label
    Friend WithEvents ProvisionLabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents AndetTimeSatsTypeLabel1 As System.Windows.Forms.Label
    Friend WithEvents VarkstedTimeSatsTypeLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FastTimeSatsLabel1 As System.Windows.Forms.Label
    Friend WithEvents AfregningsformLabel1 As System.Windows.Forms.Label
    Friend WithEvents ChAfregningGruppeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforTableAdapter As calvaNex.dsChaufforSetupTableAdapters.ChaufforTableAdapter
    Friend WithEvents ChAfregningGruppeTableAdapter As calvaNex.dsChaufforSetupTableAdapters.chAfregningGruppeTableAdapter
    Friend WithEvents ChaufforLoginTableAdapter As calvaNex.dsChaufforSetupTableAdapters.ChaufforLoginTableAdapter
    Friend WithEvents ChaufforBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforLoginBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChAfregningGruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatstypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNyChauffoer As System.Windows.Forms.Button
    Friend WithEvents ButtonDeaktiverChauffor As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As calvaNex.dsChaufforSetupTableAdapters.TableAdapterManager
    Friend WithEvents ComboBoxTimeSats As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonProvision As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTimelon As System.Windows.Forms.RadioButton
    Friend WithEvents ChaufforTimeSatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforTimeSatsTableAdapter As calvaNex.dsChaufforSetupTableAdapters.ChaufforTimeSatsTableAdapter
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents UgeVagterTextBox As TextBox
    Friend WithEvents UgeTimerTextBox As TextBox
    Friend WithEvents RadioButtonBasisLon As RadioButton
    Friend WithEvents BeregnLonCheckBox As CheckBox
    Friend WithEvents HideOmsatningCheckBox As CheckBox
End Class
