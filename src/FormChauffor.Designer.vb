<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChauffor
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
        Me.GetTureDataGridView = New System.Windows.Forms.DataGridView()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangTidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangStedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstStedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstTidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BemarkningDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KoreTurIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusKode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsChaufforEjIndberettetTure = New calvaNex.dsChaufforEjIndberettetTure()
        Me.VagtVognTureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsChauffor = New calvaNex.dsChauffor()
        Me.ButtonIndberet = New System.Windows.Forms.Button()
        Me.KoreDato = New System.Windows.Forms.DateTimePicker()
        Me.ComboBoxChauffor = New System.Windows.Forms.ComboBox()
        Me.ChaufforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VognNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangTid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangSted = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstSted = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstTid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KoreTurID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ChaufforTurPassagererDataGridView = New System.Windows.Forms.DataGridView()
        Me.KoreTurIdent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassagerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaufforTurPassagererBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxVagtVogne = New System.Windows.Forms.ComboBox()
        Me.VagtvogneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChIndberettedeTureDataGridView = New System.Windows.Forms.DataGridView()
        Me.ChIndberettedeTureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonOpretTur = New System.Windows.Forms.Button()
        Me.ButtonSletIndberetning = New System.Windows.Forms.Button()
        Me.ButtonRedigerIndberetning = New System.Windows.Forms.Button()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChaufforTableAdapter = New calvaNex.dsChaufforTableAdapters.ChaufforTableAdapter()
        Me.StatusTableAdapter = New calvaNex.dsChaufforTableAdapters.StatusTableAdapter()
        Me.ChaufforTurPassagererTableAdapter = New calvaNex.dsChaufforTableAdapters.ChaufforTurPassagererTableAdapter()
        Me.VagtvogneTableAdapter = New calvaNex.dsChaufforTableAdapters.VagtvogneTableAdapter()
        Me.VagtVognTureTableAdapter = New calvaNex.dsChaufforTableAdapters.VagtVognTureTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelVagter = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelOmsaetningTotal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpPeriodeSlut = New System.Windows.Forms.DateTimePicker()
        Me.dtpPeriodeStart = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOpgorelseTilPDF = New System.Windows.Forms.Button()
        Me.LabelAfregningTotal = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButtonDennePeriode = New System.Windows.Forms.RadioButton()
        Me.RadioButtonIndberetdato = New System.Windows.Forms.RadioButton()
        Me.ChPeriodeTureTableAdapter = New calvaNex.dsChaufforTableAdapters.chPeriodeTureTableAdapter()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonChaufforAfregning = New System.Windows.Forms.Button()
        Me.CheckBoxVisKunVagter = New System.Windows.Forms.CheckBox()
        Me.ButtonIndberetVagt = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.IndbTurePassDataGridView = New System.Windows.Forms.DataGridView()
        Me.StatusDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundeNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangstedDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstStedDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassagerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KoreTurIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangTidDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstTidDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndbTurePassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveBilag = New System.Windows.Forms.SaveFileDialog()
        Me.IndbTurePassTableAdapter = New calvaNex.dsChaufforTableAdapters.IndbTurePassTableAdapter()
        Me.TureTableAdapter = New calvaNex.dsChaufforEjIndberettetTureTableAdapters.TureTableAdapter()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaufforSats = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Distance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekvirentSats = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Korsel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pris = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vagt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VognID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GetTureDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsChaufforEjIndberettetTure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VagtVognTureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsChauffor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.ChaufforTurPassagererDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChaufforTurPassagererBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VagtvogneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChIndberettedeTureDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChIndberettedeTureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.IndbTurePassDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndbTurePassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GetTureDataGridView
        '
        Me.GetTureDataGridView.AllowUserToAddRows = False
        Me.GetTureDataGridView.AllowUserToDeleteRows = False
        Me.GetTureDataGridView.AllowUserToResizeRows = False
        Me.GetTureDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GetTureDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GetTureDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GetTureDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GetTureDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StatusDataGridViewTextBoxColumn, Me.AfgangTidDataGridViewTextBoxColumn, Me.AfgangStedDataGridViewTextBoxColumn, Me.AnkomstStedDataGridViewTextBoxColumn, Me.AnkomstTidDataGridViewTextBoxColumn, Me.BemarkningDataGridViewTextBoxColumn, Me.KoreTurIDDataGridViewTextBoxColumn, Me.DatoDataGridViewTextBoxColumn, Me.StatusKode})
        Me.GetTureDataGridView.DataSource = Me.TureBindingSource
        Me.GetTureDataGridView.Location = New System.Drawing.Point(12, 42)
        Me.GetTureDataGridView.MultiSelect = False
        Me.GetTureDataGridView.Name = "GetTureDataGridView"
        Me.GetTureDataGridView.ReadOnly = True
        Me.GetTureDataGridView.RowHeadersVisible = False
        Me.GetTureDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GetTureDataGridView.Size = New System.Drawing.Size(597, 152)
        Me.GetTureDataGridView.TabIndex = 2
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Width = 60
        '
        'AfgangTidDataGridViewTextBoxColumn
        '
        Me.AfgangTidDataGridViewTextBoxColumn.DataPropertyName = "AfgangTid"
        Me.AfgangTidDataGridViewTextBoxColumn.HeaderText = "Afg."
        Me.AfgangTidDataGridViewTextBoxColumn.Name = "AfgangTidDataGridViewTextBoxColumn"
        Me.AfgangTidDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfgangTidDataGridViewTextBoxColumn.Width = 60
        '
        'AfgangStedDataGridViewTextBoxColumn
        '
        Me.AfgangStedDataGridViewTextBoxColumn.DataPropertyName = "AfgangSted"
        Me.AfgangStedDataGridViewTextBoxColumn.HeaderText = "Fra"
        Me.AfgangStedDataGridViewTextBoxColumn.Name = "AfgangStedDataGridViewTextBoxColumn"
        Me.AfgangStedDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfgangStedDataGridViewTextBoxColumn.Width = 250
        '
        'AnkomstStedDataGridViewTextBoxColumn
        '
        Me.AnkomstStedDataGridViewTextBoxColumn.DataPropertyName = "AnkomstSted"
        Me.AnkomstStedDataGridViewTextBoxColumn.HeaderText = "Til"
        Me.AnkomstStedDataGridViewTextBoxColumn.Name = "AnkomstStedDataGridViewTextBoxColumn"
        Me.AnkomstStedDataGridViewTextBoxColumn.ReadOnly = True
        Me.AnkomstStedDataGridViewTextBoxColumn.Width = 250
        '
        'AnkomstTidDataGridViewTextBoxColumn
        '
        Me.AnkomstTidDataGridViewTextBoxColumn.DataPropertyName = "AnkomstTid"
        Me.AnkomstTidDataGridViewTextBoxColumn.HeaderText = "Ank."
        Me.AnkomstTidDataGridViewTextBoxColumn.Name = "AnkomstTidDataGridViewTextBoxColumn"
        Me.AnkomstTidDataGridViewTextBoxColumn.ReadOnly = True
        Me.AnkomstTidDataGridViewTextBoxColumn.Width = 60
        '
        'BemarkningDataGridViewTextBoxColumn
        '
        Me.BemarkningDataGridViewTextBoxColumn.DataPropertyName = "Bemarkning"
        Me.BemarkningDataGridViewTextBoxColumn.HeaderText = "Bemarkning"
        Me.BemarkningDataGridViewTextBoxColumn.Name = "BemarkningDataGridViewTextBoxColumn"
        Me.BemarkningDataGridViewTextBoxColumn.ReadOnly = True
        Me.BemarkningDataGridViewTextBoxColumn.Visible = False
        '
        'KoreTurIDDataGridViewTextBoxColumn
        '
        Me.KoreTurIDDataGridViewTextBoxColumn.DataPropertyName = "KoreTurID"
        Me.KoreTurIDDataGridViewTextBoxColumn.HeaderText = "KoreTurID"
        Me.KoreTurIDDataGridViewTextBoxColumn.Name = "KoreTurIDDataGridViewTextBoxColumn"
        Me.KoreTurIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.KoreTurIDDataGridViewTextBoxColumn.Visible = False
        '
        'DatoDataGridViewTextBoxColumn
        '
        Me.DatoDataGridViewTextBoxColumn.DataPropertyName = "Dato"
        Me.DatoDataGridViewTextBoxColumn.HeaderText = "Dato"
        Me.DatoDataGridViewTextBoxColumn.Name = "DatoDataGridViewTextBoxColumn"
        Me.DatoDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatoDataGridViewTextBoxColumn.Visible = False
        '
        'StatusKode
        '
        Me.StatusKode.DataPropertyName = "StatusKode"
        Me.StatusKode.HeaderText = "StatusKode"
        Me.StatusKode.Name = "StatusKode"
        Me.StatusKode.ReadOnly = True
        Me.StatusKode.Visible = False
        '
        'TureBindingSource
        '
        Me.TureBindingSource.DataMember = "Ture"
        Me.TureBindingSource.DataSource = Me.DsChaufforEjIndberettetTure
        '
        'DsChaufforEjIndberettetTure
        '
        Me.DsChaufforEjIndberettetTure.DataSetName = "dsChaufforEjIndberettetTure"
        Me.DsChaufforEjIndberettetTure.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VagtVognTureBindingSource
        '
        Me.VagtVognTureBindingSource.DataMember = "VagtVognTure"
        Me.VagtVognTureBindingSource.DataSource = Me.DsChauffor
        '
        'DsChauffor
        '
        Me.DsChauffor.DataSetName = "dsChauffor"
        Me.DsChauffor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonIndberet
        '
        Me.ButtonIndberet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonIndberet.Location = New System.Drawing.Point(534, 200)
        Me.ButtonIndberet.Name = "ButtonIndberet"
        Me.ButtonIndberet.Size = New System.Drawing.Size(75, 23)
        Me.ButtonIndberet.TabIndex = 3
        Me.ButtonIndberet.Text = "Indberet"
        Me.ButtonIndberet.UseVisualStyleBackColor = True
        '
        'KoreDato
        '
        Me.KoreDato.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KoreDato.Location = New System.Drawing.Point(12, 12)
        Me.KoreDato.Name = "KoreDato"
        Me.KoreDato.Size = New System.Drawing.Size(220, 20)
        Me.KoreDato.TabIndex = 4
        '
        'ComboBoxChauffor
        '
        Me.ComboBoxChauffor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxChauffor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxChauffor.DataSource = Me.ChaufforBindingSource
        Me.ComboBoxChauffor.DisplayMember = "ChaufforNavn"
        Me.ComboBoxChauffor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChauffor.FormattingEnabled = True
        Me.ComboBoxChauffor.Location = New System.Drawing.Point(62, 3)
        Me.ComboBoxChauffor.MaxDropDownItems = 32
        Me.ComboBoxChauffor.Name = "ComboBoxChauffor"
        Me.ComboBoxChauffor.Size = New System.Drawing.Size(247, 21)
        Me.ComboBoxChauffor.TabIndex = 5
        Me.ComboBoxChauffor.ValueMember = "ChaufforID"
        '
        'ChaufforBindingSource
        '
        Me.ChaufforBindingSource.DataMember = "Chauffor"
        Me.ChaufforBindingSource.DataSource = Me.DsChauffor
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Chauffør"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VognNummer"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Vogn"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AfgangTid"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Afg."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "AfgangSted"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 250
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "AnkomstSted"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AnkomstTid"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ank."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Bemarkning"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Bemarkning"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "KoreTurID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "KoreTurID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VagtTekst"
        Me.DataGridViewTextBoxColumn2.HeaderText = "VagtTekst"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'VognNummer
        '
        Me.VognNummer.DataPropertyName = "VognNummer"
        Me.VognNummer.HeaderText = "Vogn"
        Me.VognNummer.Name = "VognNummer"
        '
        'AfgangTid
        '
        Me.AfgangTid.DataPropertyName = "AfgangTid"
        Me.AfgangTid.HeaderText = "Afg."
        Me.AfgangTid.Name = "AfgangTid"
        Me.AfgangTid.Width = 40
        '
        'AfgangSted
        '
        Me.AfgangSted.DataPropertyName = "AfgangSted"
        Me.AfgangSted.HeaderText = "Fra"
        Me.AfgangSted.Name = "AfgangSted"
        Me.AfgangSted.Width = 250
        '
        'AnkomstSted
        '
        Me.AnkomstSted.DataPropertyName = "AnkomstSted"
        Me.AnkomstSted.HeaderText = "Til"
        Me.AnkomstSted.Name = "AnkomstSted"
        Me.AnkomstSted.Width = 250
        '
        'AnkomstTid
        '
        Me.AnkomstTid.DataPropertyName = "AnkomstTid"
        Me.AnkomstTid.HeaderText = "Ank."
        Me.AnkomstTid.Name = "AnkomstTid"
        Me.AnkomstTid.Width = 40
        '
        'KoreTurID
        '
        Me.KoreTurID.DataPropertyName = "KoreTurID"
        Me.KoreTurID.HeaderText = "KoreTurID"
        Me.KoreTurID.Name = "KoreTurID"
        Me.KoreTurID.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.ChaufforTurPassagererDataGridView)
        Me.GroupBox7.Location = New System.Drawing.Point(615, 42)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(522, 152)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Passagerer"
        '
        'ChaufforTurPassagererDataGridView
        '
        Me.ChaufforTurPassagererDataGridView.AllowUserToAddRows = False
        Me.ChaufforTurPassagererDataGridView.AllowUserToDeleteRows = False
        Me.ChaufforTurPassagererDataGridView.AllowUserToResizeRows = False
        Me.ChaufforTurPassagererDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChaufforTurPassagererDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChaufforTurPassagererDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ChaufforTurPassagererDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChaufforTurPassagererDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KoreTurIdent, Me.PassagerID, Me.Status, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14})
        Me.ChaufforTurPassagererDataGridView.DataSource = Me.ChaufforTurPassagererBindingSource
        Me.ChaufforTurPassagererDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.ChaufforTurPassagererDataGridView.MultiSelect = False
        Me.ChaufforTurPassagererDataGridView.Name = "ChaufforTurPassagererDataGridView"
        Me.ChaufforTurPassagererDataGridView.ReadOnly = True
        Me.ChaufforTurPassagererDataGridView.RowHeadersVisible = False
        Me.ChaufforTurPassagererDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChaufforTurPassagererDataGridView.Size = New System.Drawing.Size(510, 127)
        Me.ChaufforTurPassagererDataGridView.TabIndex = 0
        '
        'KoreTurIdent
        '
        Me.KoreTurIdent.DataPropertyName = "KoreTurIdent"
        Me.KoreTurIdent.HeaderText = "KoreTurIdent"
        Me.KoreTurIdent.Name = "KoreTurIdent"
        Me.KoreTurIdent.ReadOnly = True
        '
        'PassagerID
        '
        Me.PassagerID.DataPropertyName = "PassagerID"
        Me.PassagerID.HeaderText = "PassagerID"
        Me.PassagerID.Name = "PassagerID"
        Me.PassagerID.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "KundeNavn"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Afgangsted"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "AnkomstSted"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Dato"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Dato"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'ChaufforTurPassagererBindingSource
        '
        Me.ChaufforTurPassagererBindingSource.DataMember = "ChaufforTurPassagerer"
        Me.ChaufforTurPassagererBindingSource.DataSource = Me.DsChauffor
        '
        'ComboBoxVagtVogne
        '
        Me.ComboBoxVagtVogne.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxVagtVogne.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxVagtVogne.DataSource = Me.VagtvogneBindingSource
        Me.ComboBoxVagtVogne.DisplayMember = "Vogn"
        Me.ComboBoxVagtVogne.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVagtVogne.FormattingEnabled = True
        Me.ComboBoxVagtVogne.Location = New System.Drawing.Point(304, 11)
        Me.ComboBoxVagtVogne.MaxDropDownItems = 32
        Me.ComboBoxVagtVogne.Name = "ComboBoxVagtVogne"
        Me.ComboBoxVagtVogne.Size = New System.Drawing.Size(214, 21)
        Me.ComboBoxVagtVogne.TabIndex = 9
        Me.ComboBoxVagtVogne.ValueMember = "VagtID"
        '
        'VagtvogneBindingSource
        '
        Me.VagtvogneBindingSource.DataMember = "Vagtvogne"
        Me.VagtvogneBindingSource.DataSource = Me.DsChauffor
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(266, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Vogn"
        '
        'ChIndberettedeTureDataGridView
        '
        Me.ChIndberettedeTureDataGridView.AllowUserToAddRows = False
        Me.ChIndberettedeTureDataGridView.AllowUserToDeleteRows = False
        Me.ChIndberettedeTureDataGridView.AllowUserToResizeRows = False
        Me.ChIndberettedeTureDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChIndberettedeTureDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChIndberettedeTureDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ChIndberettedeTureDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChIndberettedeTureDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn27, Me.ChaufforSats, Me.Distance, Me.RekvirentSats, Me.Korsel, Me.Pris, Me.Flex, Me.DataGridViewTextBoxColumn15, Me.Vagt, Me.VognID})
        Me.ChIndberettedeTureDataGridView.DataSource = Me.ChIndberettedeTureBindingSource
        Me.ChIndberettedeTureDataGridView.Location = New System.Drawing.Point(13, 30)
        Me.ChIndberettedeTureDataGridView.Name = "ChIndberettedeTureDataGridView"
        Me.ChIndberettedeTureDataGridView.ReadOnly = True
        Me.ChIndberettedeTureDataGridView.RowHeadersVisible = False
        Me.ChIndberettedeTureDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChIndberettedeTureDataGridView.Size = New System.Drawing.Size(596, 227)
        Me.ChIndberettedeTureDataGridView.TabIndex = 11
        '
        'ChIndberettedeTureBindingSource
        '
        Me.ChIndberettedeTureBindingSource.DataMember = "chPeriodeTure"
        Me.ChIndberettedeTureBindingSource.DataSource = Me.DsChauffor
        '
        'ButtonOpretTur
        '
        Me.ButtonOpretTur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpretTur.Location = New System.Drawing.Point(291, 263)
        Me.ButtonOpretTur.Name = "ButtonOpretTur"
        Me.ButtonOpretTur.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOpretTur.TabIndex = 11
        Me.ButtonOpretTur.Text = "&Opret tur"
        Me.ButtonOpretTur.UseVisualStyleBackColor = True
        Me.ButtonOpretTur.Visible = False
        '
        'ButtonSletIndberetning
        '
        Me.ButtonSletIndberetning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletIndberetning.Location = New System.Drawing.Point(534, 263)
        Me.ButtonSletIndberetning.Name = "ButtonSletIndberetning"
        Me.ButtonSletIndberetning.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletIndberetning.TabIndex = 13
        Me.ButtonSletIndberetning.Text = "&Slet"
        Me.ButtonSletIndberetning.UseVisualStyleBackColor = True
        '
        'ButtonRedigerIndberetning
        '
        Me.ButtonRedigerIndberetning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerIndberetning.Location = New System.Drawing.Point(453, 263)
        Me.ButtonRedigerIndberetning.Name = "ButtonRedigerIndberetning"
        Me.ButtonRedigerIndberetning.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerIndberetning.TabIndex = 12
        Me.ButtonRedigerIndberetning.Text = "&Redigér"
        Me.ButtonRedigerIndberetning.UseVisualStyleBackColor = True
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "Status"
        Me.StatusBindingSource.DataSource = Me.DsChauffor
        '
        'ChaufforTableAdapter
        '
        Me.ChaufforTableAdapter.ClearBeforeFill = True
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'ChaufforTurPassagererTableAdapter
        '
        Me.ChaufforTurPassagererTableAdapter.ClearBeforeFill = True
        '
        'VagtvogneTableAdapter
        '
        Me.VagtvogneTableAdapter.ClearBeforeFill = True
        '
        'VagtVognTureTableAdapter
        '
        Me.VagtVognTureTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelVagter)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.LabelOmsaetningTotal)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.dtpPeriodeSlut)
        Me.GroupBox2.Controls.Add(Me.dtpPeriodeStart)
        Me.GroupBox2.Controls.Add(Me.ButtonOpgorelseTilPDF)
        Me.GroupBox2.Controls.Add(Me.LabelAfregningTotal)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.RadioButtonDennePeriode)
        Me.GroupBox2.Controls.Add(Me.RadioButtonIndberetdato)
        Me.GroupBox2.Location = New System.Drawing.Point(615, 141)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(522, 145)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Perioder"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(164, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Aflønning"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Aflønningsform"
        '
        'LabelVagter
        '
        Me.LabelVagter.AutoSize = True
        Me.LabelVagter.ForeColor = System.Drawing.Color.Blue
        Me.LabelVagter.Location = New System.Drawing.Point(164, 71)
        Me.LabelVagter.Name = "LabelVagter"
        Me.LabelVagter.Size = New System.Drawing.Size(38, 13)
        Me.LabelVagter.TabIndex = 18
        Me.LabelVagter.Text = "Vagter"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Periodens vagter"
        '
        'LabelOmsaetningTotal
        '
        Me.LabelOmsaetningTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelOmsaetningTotal.AutoSize = True
        Me.LabelOmsaetningTotal.ForeColor = System.Drawing.Color.Blue
        Me.LabelOmsaetningTotal.Location = New System.Drawing.Point(383, 94)
        Me.LabelOmsaetningTotal.Name = "LabelOmsaetningTotal"
        Me.LabelOmsaetningTotal.Size = New System.Drawing.Size(39, 13)
        Me.LabelOmsaetningTotal.TabIndex = 16
        Me.LabelOmsaetningTotal.Text = "Label5"
        Me.LabelOmsaetningTotal.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(268, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Periodens omsætning"
        Me.Label4.Visible = False
        '
        'dtpPeriodeSlut
        '
        Me.dtpPeriodeSlut.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPeriodeSlut.Location = New System.Drawing.Point(307, 19)
        Me.dtpPeriodeSlut.Name = "dtpPeriodeSlut"
        Me.dtpPeriodeSlut.Size = New System.Drawing.Size(80, 20)
        Me.dtpPeriodeSlut.TabIndex = 14
        '
        'dtpPeriodeStart
        '
        Me.dtpPeriodeStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPeriodeStart.Location = New System.Drawing.Point(221, 19)
        Me.dtpPeriodeStart.Name = "dtpPeriodeStart"
        Me.dtpPeriodeStart.Size = New System.Drawing.Size(80, 20)
        Me.dtpPeriodeStart.TabIndex = 13
        '
        'ButtonOpgorelseTilPDF
        '
        Me.ButtonOpgorelseTilPDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpgorelseTilPDF.Location = New System.Drawing.Point(441, 116)
        Me.ButtonOpgorelseTilPDF.Name = "ButtonOpgorelseTilPDF"
        Me.ButtonOpgorelseTilPDF.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOpgorelseTilPDF.TabIndex = 12
        Me.ButtonOpgorelseTilPDF.Text = "PDF"
        Me.ButtonOpgorelseTilPDF.UseVisualStyleBackColor = True
        '
        'LabelAfregningTotal
        '
        Me.LabelAfregningTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelAfregningTotal.AutoSize = True
        Me.LabelAfregningTotal.ForeColor = System.Drawing.Color.Blue
        Me.LabelAfregningTotal.Location = New System.Drawing.Point(164, 94)
        Me.LabelAfregningTotal.Name = "LabelAfregningTotal"
        Me.LabelAfregningTotal.Size = New System.Drawing.Size(39, 13)
        Me.LabelAfregningTotal.TabIndex = 11
        Me.LabelAfregningTotal.Text = "Label4"
        Me.LabelAfregningTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Periodens foreløbige afregning"
        '
        'RadioButtonDennePeriode
        '
        Me.RadioButtonDennePeriode.AutoSize = True
        Me.RadioButtonDennePeriode.Location = New System.Drawing.Point(154, 19)
        Me.RadioButtonDennePeriode.Name = "RadioButtonDennePeriode"
        Me.RadioButtonDennePeriode.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonDennePeriode.TabIndex = 8
        Me.RadioButtonDennePeriode.TabStop = True
        Me.RadioButtonDennePeriode.Text = "Periode"
        Me.RadioButtonDennePeriode.UseVisualStyleBackColor = True
        '
        'RadioButtonIndberetdato
        '
        Me.RadioButtonIndberetdato.AutoSize = True
        Me.RadioButtonIndberetdato.Checked = True
        Me.RadioButtonIndberetdato.Location = New System.Drawing.Point(11, 19)
        Me.RadioButtonIndberetdato.Name = "RadioButtonIndberetdato"
        Me.RadioButtonIndberetdato.Size = New System.Drawing.Size(110, 17)
        Me.RadioButtonIndberetdato.TabIndex = 7
        Me.RadioButtonIndberetdato.TabStop = True
        Me.RadioButtonIndberetdato.Text = "Indberetningsdato"
        Me.RadioButtonIndberetdato.UseVisualStyleBackColor = True
        '
        'ChPeriodeTureTableAdapter
        '
        Me.ChPeriodeTureTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.KoreDato)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GetTureDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBoxVagtVogne)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonIndberet)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox7)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonChaufforAfregning)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxVisKunVagter)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonIndberetVagt)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonOpretTur)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonSletIndberetning)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBoxChauffor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonRedigerIndberetning)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ChIndberettedeTureDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(1153, 534)
        Me.SplitContainer1.SplitterDistance = 230
        Me.SplitContainer1.TabIndex = 15
        '
        'ButtonChaufforAfregning
        '
        Me.ButtonChaufforAfregning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonChaufforAfregning.Location = New System.Drawing.Point(13, 263)
        Me.ButtonChaufforAfregning.Name = "ButtonChaufforAfregning"
        Me.ButtonChaufforAfregning.Size = New System.Drawing.Size(102, 23)
        Me.ButtonChaufforAfregning.TabIndex = 11
        Me.ButtonChaufforAfregning.Text = "Chaufførafregning"
        Me.ButtonChaufforAfregning.UseVisualStyleBackColor = True
        Me.ButtonChaufforAfregning.Visible = False
        '
        'CheckBoxVisKunVagter
        '
        Me.CheckBoxVisKunVagter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxVisKunVagter.AutoSize = True
        Me.CheckBoxVisKunVagter.Location = New System.Drawing.Point(515, 7)
        Me.CheckBoxVisKunVagter.Name = "CheckBoxVisKunVagter"
        Me.CheckBoxVisKunVagter.Size = New System.Drawing.Size(94, 17)
        Me.CheckBoxVisKunVagter.TabIndex = 16
        Me.CheckBoxVisKunVagter.Text = "Vis kun vagter"
        Me.CheckBoxVisKunVagter.UseVisualStyleBackColor = True
        '
        'ButtonIndberetVagt
        '
        Me.ButtonIndberetVagt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonIndberetVagt.Location = New System.Drawing.Point(372, 263)
        Me.ButtonIndberetVagt.Name = "ButtonIndberetVagt"
        Me.ButtonIndberetVagt.Size = New System.Drawing.Size(75, 23)
        Me.ButtonIndberetVagt.TabIndex = 11
        Me.ButtonIndberetVagt.Text = "&Vagt"
        Me.ButtonIndberetVagt.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.IndbTurePassDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(615, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(522, 105)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Passagerer"
        '
        'IndbTurePassDataGridView
        '
        Me.IndbTurePassDataGridView.AllowUserToAddRows = False
        Me.IndbTurePassDataGridView.AllowUserToDeleteRows = False
        Me.IndbTurePassDataGridView.AllowUserToResizeRows = False
        Me.IndbTurePassDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IndbTurePassDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IndbTurePassDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.IndbTurePassDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IndbTurePassDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StatusDataGridViewTextBoxColumn1, Me.KundeNavnDataGridViewTextBoxColumn, Me.AfgangstedDataGridViewTextBoxColumn1, Me.AnkomstStedDataGridViewTextBoxColumn1, Me.PassagerIDDataGridViewTextBoxColumn, Me.KoreTurIdentDataGridViewTextBoxColumn, Me.DatoDataGridViewTextBoxColumn1, Me.AfgangTidDataGridViewTextBoxColumn1, Me.AnkomstTidDataGridViewTextBoxColumn1, Me.Expr1DataGridViewTextBoxColumn})
        Me.IndbTurePassDataGridView.DataSource = Me.IndbTurePassBindingSource
        Me.IndbTurePassDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.IndbTurePassDataGridView.MultiSelect = False
        Me.IndbTurePassDataGridView.Name = "IndbTurePassDataGridView"
        Me.IndbTurePassDataGridView.ReadOnly = True
        Me.IndbTurePassDataGridView.RowHeadersVisible = False
        Me.IndbTurePassDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IndbTurePassDataGridView.Size = New System.Drawing.Size(510, 80)
        Me.IndbTurePassDataGridView.TabIndex = 0
        '
        'StatusDataGridViewTextBoxColumn1
        '
        Me.StatusDataGridViewTextBoxColumn1.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn1.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn1.Name = "StatusDataGridViewTextBoxColumn1"
        Me.StatusDataGridViewTextBoxColumn1.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn1.Width = 40
        '
        'KundeNavnDataGridViewTextBoxColumn
        '
        Me.KundeNavnDataGridViewTextBoxColumn.DataPropertyName = "KundeNavn"
        Me.KundeNavnDataGridViewTextBoxColumn.HeaderText = "Kunde"
        Me.KundeNavnDataGridViewTextBoxColumn.Name = "KundeNavnDataGridViewTextBoxColumn"
        Me.KundeNavnDataGridViewTextBoxColumn.ReadOnly = True
        Me.KundeNavnDataGridViewTextBoxColumn.Width = 150
        '
        'AfgangstedDataGridViewTextBoxColumn1
        '
        Me.AfgangstedDataGridViewTextBoxColumn1.DataPropertyName = "Afgangsted"
        Me.AfgangstedDataGridViewTextBoxColumn1.HeaderText = "Fra"
        Me.AfgangstedDataGridViewTextBoxColumn1.Name = "AfgangstedDataGridViewTextBoxColumn1"
        Me.AfgangstedDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AfgangstedDataGridViewTextBoxColumn1.Width = 150
        '
        'AnkomstStedDataGridViewTextBoxColumn1
        '
        Me.AnkomstStedDataGridViewTextBoxColumn1.DataPropertyName = "AnkomstSted"
        Me.AnkomstStedDataGridViewTextBoxColumn1.HeaderText = "Til"
        Me.AnkomstStedDataGridViewTextBoxColumn1.Name = "AnkomstStedDataGridViewTextBoxColumn1"
        Me.AnkomstStedDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AnkomstStedDataGridViewTextBoxColumn1.Width = 150
        '
        'PassagerIDDataGridViewTextBoxColumn
        '
        Me.PassagerIDDataGridViewTextBoxColumn.DataPropertyName = "PassagerID"
        Me.PassagerIDDataGridViewTextBoxColumn.HeaderText = "PassagerID"
        Me.PassagerIDDataGridViewTextBoxColumn.Name = "PassagerIDDataGridViewTextBoxColumn"
        Me.PassagerIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PassagerIDDataGridViewTextBoxColumn.Visible = False
        '
        'KoreTurIdentDataGridViewTextBoxColumn
        '
        Me.KoreTurIdentDataGridViewTextBoxColumn.DataPropertyName = "KoreTurIdent"
        Me.KoreTurIdentDataGridViewTextBoxColumn.HeaderText = "KoreTurIdent"
        Me.KoreTurIdentDataGridViewTextBoxColumn.Name = "KoreTurIdentDataGridViewTextBoxColumn"
        Me.KoreTurIdentDataGridViewTextBoxColumn.ReadOnly = True
        Me.KoreTurIdentDataGridViewTextBoxColumn.Visible = False
        '
        'DatoDataGridViewTextBoxColumn1
        '
        Me.DatoDataGridViewTextBoxColumn1.DataPropertyName = "Dato"
        Me.DatoDataGridViewTextBoxColumn1.HeaderText = "Dato"
        Me.DatoDataGridViewTextBoxColumn1.Name = "DatoDataGridViewTextBoxColumn1"
        Me.DatoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DatoDataGridViewTextBoxColumn1.Visible = False
        '
        'AfgangTidDataGridViewTextBoxColumn1
        '
        Me.AfgangTidDataGridViewTextBoxColumn1.DataPropertyName = "AfgangTid"
        Me.AfgangTidDataGridViewTextBoxColumn1.HeaderText = "AfgangTid"
        Me.AfgangTidDataGridViewTextBoxColumn1.Name = "AfgangTidDataGridViewTextBoxColumn1"
        Me.AfgangTidDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AfgangTidDataGridViewTextBoxColumn1.Visible = False
        '
        'AnkomstTidDataGridViewTextBoxColumn1
        '
        Me.AnkomstTidDataGridViewTextBoxColumn1.DataPropertyName = "AnkomstTid"
        Me.AnkomstTidDataGridViewTextBoxColumn1.HeaderText = "AnkomstTid"
        Me.AnkomstTidDataGridViewTextBoxColumn1.Name = "AnkomstTidDataGridViewTextBoxColumn1"
        Me.AnkomstTidDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AnkomstTidDataGridViewTextBoxColumn1.Visible = False
        '
        'Expr1DataGridViewTextBoxColumn
        '
        Me.Expr1DataGridViewTextBoxColumn.DataPropertyName = "Expr1"
        Me.Expr1DataGridViewTextBoxColumn.HeaderText = "Expr1"
        Me.Expr1DataGridViewTextBoxColumn.Name = "Expr1DataGridViewTextBoxColumn"
        Me.Expr1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Expr1DataGridViewTextBoxColumn.Visible = False
        '
        'IndbTurePassBindingSource
        '
        Me.IndbTurePassBindingSource.DataMember = "IndbTurePass"
        Me.IndbTurePassBindingSource.DataSource = Me.DsChauffor
        '
        'IndbTurePassTableAdapter
        '
        Me.IndbTurePassTableAdapter.ClearBeforeFill = True
        '
        'TureTableAdapter
        '
        Me.TureTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Dato"
        DataGridViewCellStyle5.Format = "d"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn16.HeaderText = "Dato"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "AfgangTid"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Afg."
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "AfgangSted"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 150
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "AnkomstSted"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "AnkomstTid"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ank."
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Vogn"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Vogn"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "BeregnetTid"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn27.HeaderText = "Tid"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 70
        '
        'ChaufforSats
        '
        Me.ChaufforSats.DataPropertyName = "ChaufforSats"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.ChaufforSats.DefaultCellStyle = DataGridViewCellStyle7
        Me.ChaufforSats.HeaderText = "Timesats"
        Me.ChaufforSats.Name = "ChaufforSats"
        Me.ChaufforSats.ReadOnly = True
        Me.ChaufforSats.Width = 60
        '
        'Distance
        '
        Me.Distance.DataPropertyName = "Distance"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.Distance.DefaultCellStyle = DataGridViewCellStyle8
        Me.Distance.HeaderText = "Distance"
        Me.Distance.Name = "Distance"
        Me.Distance.ReadOnly = True
        Me.Distance.Width = 60
        '
        'RekvirentSats
        '
        Me.RekvirentSats.DataPropertyName = "RekvirentSats"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.RekvirentSats.DefaultCellStyle = DataGridViewCellStyle9
        Me.RekvirentSats.HeaderText = "Sats"
        Me.RekvirentSats.Name = "RekvirentSats"
        Me.RekvirentSats.ReadOnly = True
        Me.RekvirentSats.Width = 60
        '
        'Korsel
        '
        Me.Korsel.DataPropertyName = "Korsel"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.Korsel.DefaultCellStyle = DataGridViewCellStyle10
        Me.Korsel.HeaderText = "Kørsel"
        Me.Korsel.Name = "Korsel"
        Me.Korsel.ReadOnly = True
        Me.Korsel.Width = 80
        '
        'Pris
        '
        Me.Pris.DataPropertyName = "Pris"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.Pris.DefaultCellStyle = DataGridViewCellStyle11
        Me.Pris.HeaderText = "Kontant"
        Me.Pris.Name = "Pris"
        Me.Pris.ReadOnly = True
        Me.Pris.Width = 80
        '
        'Flex
        '
        Me.Flex.DataPropertyName = "Flex"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.Flex.DefaultCellStyle = DataGridViewCellStyle12
        Me.Flex.HeaderText = "Flex"
        Me.Flex.Name = "Flex"
        Me.Flex.ReadOnly = True
        Me.Flex.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "KoreTurID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "KoreTurID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'Vagt
        '
        Me.Vagt.DataPropertyName = "Vagt"
        Me.Vagt.HeaderText = "Vagt"
        Me.Vagt.Name = "Vagt"
        Me.Vagt.ReadOnly = True
        Me.Vagt.Visible = False
        '
        'VognID
        '
        Me.VognID.DataPropertyName = "VognID"
        Me.VognID.HeaderText = "VognID"
        Me.VognID.Name = "VognID"
        Me.VognID.ReadOnly = True
        Me.VognID.Visible = False
        '
        'FormChauffor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 534)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "FormChauffor"
        Me.ShowInTaskbar = False
        Me.Text = "Chauffør"
        CType(Me.GetTureDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsChaufforEjIndberettetTure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VagtVognTureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsChauffor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.ChaufforTurPassagererDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChaufforTurPassagererBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VagtvogneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChIndberettedeTureDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChIndberettedeTureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.IndbTurePassDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndbTurePassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GetTureDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonIndberet As System.Windows.Forms.Button
    Friend WithEvents KoreDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBoxChauffor As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsChauffor As calvaNex.dsChauffor
    Friend WithEvents ChaufforBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforTableAdapter As calvaNex.dsChaufforTableAdapters.ChaufforTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VognNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangTid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangSted As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstSted As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstTid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KoreTurID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As calvaNex.dsChaufforTableAdapters.StatusTableAdapter
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ChaufforTurPassagererBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChaufforTurPassagererTableAdapter As calvaNex.dsChaufforTableAdapters.ChaufforTurPassagererTableAdapter
    Friend WithEvents ChaufforTurPassagererDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBoxVagtVogne As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VagtvogneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VagtvogneTableAdapter As calvaNex.dsChaufforTableAdapters.VagtvogneTableAdapter
    Friend WithEvents VagtVognTureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VagtVognTureTableAdapter As calvaNex.dsChaufforTableAdapters.VagtVognTureTableAdapter
    Friend WithEvents ChIndberettedeTureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChIndberettedeTureDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonSletIndberetning As System.Windows.Forms.Button
    Friend WithEvents ButtonRedigerIndberetning As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ChPeriodeTureTableAdapter As calvaNex.dsChaufforTableAdapters.chPeriodeTureTableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents RadioButtonDennePeriode As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonIndberetdato As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAfregningTotal As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonOpgorelseTilPDF As System.Windows.Forms.Button
    Friend WithEvents SaveBilag As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ButtonOpretTur As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents IndbTurePassDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StatusDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundeNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangstedDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstStedDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassagerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KoreTurIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangTidDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstTidDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndbTurePassBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IndbTurePassTableAdapter As calvaNex.dsChaufforTableAdapters.IndbTurePassTableAdapter
    Friend WithEvents dtpPeriodeSlut As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpPeriodeStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelOmsaetningTotal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonIndberetVagt As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelVagter As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVisKunVagter As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonChaufforAfregning As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsChaufforEjIndberettetTure As calvaNex.dsChaufforEjIndberettetTure
    Friend WithEvents TureTableAdapter As calvaNex.dsChaufforEjIndberettetTureTableAdapters.TureTableAdapter
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangTidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangStedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstStedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstTidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BemarkningDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KoreTurIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusKode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KoreTurIdent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassagerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChaufforSats As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Distance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RekvirentSats As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Korsel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pris As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vagt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VognID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
