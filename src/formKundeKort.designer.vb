Partial Class formKundeKort
    Inherits System.Windows.Forms.Form

    'NOTE: Den følgende procedure er påkrævet af Windows Form Designer
    'Det kan ændres vha. Windows Form Designer.  
    'Undlad at ændre det vha. kodeeditoren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim KundeNummerLabel As System.Windows.Forms.Label
        Dim KundeNavnLabel As System.Windows.Forms.Label
        Dim KundeAdresse1Label As System.Windows.Forms.Label
        Dim KundeAdresse2Label As System.Windows.Forms.Label
        Dim KundePostNrLabel As System.Windows.Forms.Label
        Dim AfhAdresseLabel As System.Windows.Forms.Label
        Dim AflAdresseLabel As System.Windows.Forms.Label
        Dim BagageLabel As System.Windows.Forms.Label
        Dim FodselsDagLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFirma = New calvaNex.dsFirma()
        Me.KunderDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrisKode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aktiv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterTure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKundeKort = New calvaNex.dsKundeKort()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AktivCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TelefonLabel4Label1 = New System.Windows.Forms.Label()
        Me.KundeTelefon4Label1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lbRekvirentNavn = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.SlutdatoLabel1 = New System.Windows.Forms.Label()
        Me.StartdatoLabel1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.KundeTypeLabel1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KundeUgePlanDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterSlutDato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundeUgePlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonNyTransport = New System.Windows.Forms.Button()
        Me.ButtonPrisSatning = New System.Windows.Forms.Button()
        Me.ButtonRedigerTransport = New System.Windows.Forms.Button()
        Me.ButtonSletTransport = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbEAN = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbAtt = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ButtonKoert = New System.Windows.Forms.Button()
        Me.ButtonIndlaesKalender = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ButtonRediger = New System.Windows.Forms.Button()
        Me.KalenderTil = New System.Windows.Forms.DateTimePicker()
        Me.KalenderFra = New System.Windows.Forms.DateTimePicker()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonUdeblevet = New System.Windows.Forms.Button()
        Me.PlanlagtTransportDataGridView = New System.Windows.Forms.DataGridView()
        Me.Ugedag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vogn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaufforNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VagtTekst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlanlagtTransportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonForgaeves = New System.Windows.Forms.Button()
        Me.ButtonAflyst = New System.Windows.Forms.Button()
        Me.btnSletKunde = New System.Windows.Forms.Button()
        Me.btnNyKunde = New System.Windows.Forms.Button()
        Me.ButtonRedigerKunde = New System.Windows.Forms.Button()
        Me.TextBoxKundeFilter = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FirmaTableAdapter = New calvaNex.dsFirmaTableAdapters.FirmaTableAdapter()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KunderTableAdapter = New calvaNex.dsKundeKortTableAdapters.KunderTableAdapter()
        Me.RekvirentTableAdapter = New calvaNex.dsKundeKortTableAdapters.RekvirentTableAdapter()
        Me.KommunerTableAdapter = New calvaNex.dsKundeKortTableAdapters.KommunerTableAdapter()
        Me.PlanlagtTransportTableAdapter = New calvaNex.dsKundeKortTableAdapters.PlanlagtTransportTableAdapter()
        Me.KundeUgePlanTableAdapter = New calvaNex.dsKundeKortTableAdapters.KundeUgePlanTableAdapter()
        KundeNummerLabel = New System.Windows.Forms.Label()
        KundeNavnLabel = New System.Windows.Forms.Label()
        KundeAdresse1Label = New System.Windows.Forms.Label()
        KundeAdresse2Label = New System.Windows.Forms.Label()
        KundePostNrLabel = New System.Windows.Forms.Label()
        AfhAdresseLabel = New System.Windows.Forms.Label()
        AflAdresseLabel = New System.Windows.Forms.Label()
        BagageLabel = New System.Windows.Forms.Label()
        FodselsDagLabel = New System.Windows.Forms.Label()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KunderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKundeKort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KundeUgePlanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundeUgePlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PlanlagtTransportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanlagtTransportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KundeNummerLabel
        '
        KundeNummerLabel.AutoSize = True
        KundeNummerLabel.Location = New System.Drawing.Point(14, 22)
        KundeNummerLabel.Name = "KundeNummerLabel"
        KundeNummerLabel.Size = New System.Drawing.Size(75, 13)
        KundeNummerLabel.TabIndex = 0
        KundeNummerLabel.Text = "Kundenummer"
        '
        'KundeNavnLabel
        '
        KundeNavnLabel.AutoSize = True
        KundeNavnLabel.Location = New System.Drawing.Point(230, 22)
        KundeNavnLabel.Name = "KundeNavnLabel"
        KundeNavnLabel.Size = New System.Drawing.Size(33, 13)
        KundeNavnLabel.TabIndex = 4
        KundeNavnLabel.Text = "Navn"
        '
        'KundeAdresse1Label
        '
        KundeAdresse1Label.AutoSize = True
        KundeAdresse1Label.Location = New System.Drawing.Point(230, 48)
        KundeAdresse1Label.Name = "KundeAdresse1Label"
        KundeAdresse1Label.Size = New System.Drawing.Size(51, 13)
        KundeAdresse1Label.TabIndex = 6
        KundeAdresse1Label.Text = "Adresse1"
        '
        'KundeAdresse2Label
        '
        KundeAdresse2Label.AutoSize = True
        KundeAdresse2Label.Location = New System.Drawing.Point(230, 74)
        KundeAdresse2Label.Name = "KundeAdresse2Label"
        KundeAdresse2Label.Size = New System.Drawing.Size(51, 13)
        KundeAdresse2Label.TabIndex = 8
        KundeAdresse2Label.Text = "Adresse2"
        '
        'KundePostNrLabel
        '
        KundePostNrLabel.AutoSize = True
        KundePostNrLabel.Location = New System.Drawing.Point(230, 100)
        KundePostNrLabel.Name = "KundePostNrLabel"
        KundePostNrLabel.Size = New System.Drawing.Size(60, 13)
        KundePostNrLabel.TabIndex = 10
        KundePostNrLabel.Text = "Postnr / By"
        '
        'AfhAdresseLabel
        '
        AfhAdresseLabel.AutoSize = True
        AfhAdresseLabel.Location = New System.Drawing.Point(13, 51)
        AfhAdresseLabel.Name = "AfhAdresseLabel"
        AfhAdresseLabel.Size = New System.Drawing.Size(58, 13)
        AfhAdresseLabel.TabIndex = 0
        AfhAdresseLabel.Text = "Afhentning"
        '
        'AflAdresseLabel
        '
        AflAdresseLabel.AutoSize = True
        AflAdresseLabel.Location = New System.Drawing.Point(13, 77)
        AflAdresseLabel.Name = "AflAdresseLabel"
        AflAdresseLabel.Size = New System.Drawing.Size(54, 13)
        AflAdresseLabel.TabIndex = 2
        AflAdresseLabel.Text = "Aflevering"
        '
        'BagageLabel
        '
        BagageLabel.AutoSize = True
        BagageLabel.Location = New System.Drawing.Point(13, 109)
        BagageLabel.Name = "BagageLabel"
        BagageLabel.Size = New System.Drawing.Size(44, 13)
        BagageLabel.TabIndex = 1
        BagageLabel.Text = "Bagage"
        '
        'FodselsDagLabel
        '
        FodselsDagLabel.AutoSize = True
        FodselsDagLabel.Location = New System.Drawing.Point(14, 48)
        FodselsDagLabel.Name = "FodselsDagLabel"
        FodselsDagLabel.Size = New System.Drawing.Size(64, 13)
        FodselsDagLabel.TabIndex = 19
        FodselsDagLabel.Text = "Fødselsdato"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Firma"
        Me.BindingSource2.DataSource = Me.dsFirma
        '
        'dsFirma
        '
        Me.dsFirma.DataSetName = "dsFirma"
        Me.dsFirma.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KunderDataGridView
        '
        Me.KunderDataGridView.AllowUserToAddRows = False
        Me.KunderDataGridView.AllowUserToDeleteRows = False
        Me.KunderDataGridView.AllowUserToResizeColumns = False
        Me.KunderDataGridView.AllowUserToResizeRows = False
        Me.KunderDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KunderDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KunderDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.KunderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KunderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn16, Me.PrisKode, Me.Aktiv1, Me.MasterTure})
        Me.KunderDataGridView.DataSource = Me.BindingSource1
        Me.KunderDataGridView.Location = New System.Drawing.Point(12, 38)
        Me.KunderDataGridView.MultiSelect = False
        Me.KunderDataGridView.Name = "KunderDataGridView"
        Me.KunderDataGridView.ReadOnly = True
        Me.KunderDataGridView.RowHeadersVisible = False
        Me.KunderDataGridView.RowTemplate.Height = 20
        Me.KunderDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KunderDataGridView.Size = New System.Drawing.Size(320, 502)
        Me.KunderDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "KundeNummer"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Kundenr"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "KundeNavn"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 220
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "KundeID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "KundeID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'PrisKode
        '
        Me.PrisKode.DataPropertyName = "PrisKode"
        Me.PrisKode.HeaderText = "PrisKode"
        Me.PrisKode.Name = "PrisKode"
        Me.PrisKode.ReadOnly = True
        Me.PrisKode.Visible = False
        '
        'Aktiv1
        '
        Me.Aktiv1.DataPropertyName = "Aktiv1"
        Me.Aktiv1.HeaderText = "Aktiv1"
        Me.Aktiv1.Name = "Aktiv1"
        Me.Aktiv1.ReadOnly = True
        Me.Aktiv1.Visible = False
        '
        'MasterTure
        '
        Me.MasterTure.DataPropertyName = "MasterTure"
        Me.MasterTure.HeaderText = "MasterTure"
        Me.MasterTure.Name = "MasterTure"
        Me.MasterTure.ReadOnly = True
        Me.MasterTure.Visible = False
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Kunder"
        Me.BindingSource1.DataSource = Me.DsKundeKort
        '
        'DsKundeKort
        '
        Me.DsKundeKort.DataSetName = "dsKundeKort"
        Me.DsKundeKort.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(338, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(948, 557)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(940, 531)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Stamkort"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(FodselsDagLabel)
        Me.GroupBox7.Controls.Add(Me.AktivCheckBox)
        Me.GroupBox7.Controls.Add(KundePostNrLabel)
        Me.GroupBox7.Controls.Add(KundeAdresse2Label)
        Me.GroupBox7.Controls.Add(KundeAdresse1Label)
        Me.GroupBox7.Controls.Add(KundeNummerLabel)
        Me.GroupBox7.Controls.Add(KundeNavnLabel)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(682, 125)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeByNavn", True))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(347, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Label16"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundePostNr", True))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(296, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Label15"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeAdresse2", True))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(296, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Label14"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeAdresse1", True))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(296, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Label13"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeNavn", True))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(296, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Label12"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "FodselsDag", True))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(96, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Label11"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeNummer", True))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(96, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Label10"
        '
        'AktivCheckBox
        '
        Me.AktivCheckBox.Location = New System.Drawing.Point(17, 95)
        Me.AktivCheckBox.Name = "AktivCheckBox"
        Me.AktivCheckBox.Size = New System.Drawing.Size(118, 24)
        Me.AktivCheckBox.TabIndex = 19
        Me.AktivCheckBox.Text = "Deaktiveret"
        Me.AktivCheckBox.UseVisualStyleBackColor = True
        Me.AktivCheckBox.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.TelefonLabel4Label1)
        Me.GroupBox3.Controls.Add(Me.KundeTelefon4Label1)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(697, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(237, 125)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Telefoner"
        '
        'TelefonLabel4Label1
        '
        Me.TelefonLabel4Label1.AutoSize = True
        Me.TelefonLabel4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "TelefonLabel4", True))
        Me.TelefonLabel4Label1.ForeColor = System.Drawing.Color.Blue
        Me.TelefonLabel4Label1.Location = New System.Drawing.Point(6, 100)
        Me.TelefonLabel4Label1.Name = "TelefonLabel4Label1"
        Me.TelefonLabel4Label1.Size = New System.Drawing.Size(45, 13)
        Me.TelefonLabel4Label1.TabIndex = 16
        Me.TelefonLabel4Label1.Text = "Label35"
        '
        'KundeTelefon4Label1
        '
        Me.KundeTelefon4Label1.AutoSize = True
        Me.KundeTelefon4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeTelefon4", True))
        Me.KundeTelefon4Label1.ForeColor = System.Drawing.Color.Blue
        Me.KundeTelefon4Label1.Location = New System.Drawing.Point(173, 100)
        Me.KundeTelefon4Label1.Name = "KundeTelefon4Label1"
        Me.KundeTelefon4Label1.Size = New System.Drawing.Size(45, 13)
        Me.KundeTelefon4Label1.TabIndex = 15
        Me.KundeTelefon4Label1.Text = "Label35"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeTelefon3", True))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(173, 71)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Label27"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeTelefon2", True))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(173, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Label26"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeTelefon1", True))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(173, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Label25"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "TelefonLabel3", True))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(6, 71)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "Label23"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "TelefonLabel2", True))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(6, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Label22"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "TelefonLabel1", True))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(6, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Label21"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.lbRekvirentNavn)
        Me.GroupBox6.Location = New System.Drawing.Point(697, 144)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(237, 205)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Bemærkning"
        '
        'lbRekvirentNavn
        '
        Me.lbRekvirentNavn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbRekvirentNavn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Bemarkning", True))
        Me.lbRekvirentNavn.ForeColor = System.Drawing.Color.Blue
        Me.lbRekvirentNavn.Location = New System.Drawing.Point(6, 16)
        Me.lbRekvirentNavn.Name = "lbRekvirentNavn"
        Me.lbRekvirentNavn.Size = New System.Drawing.Size(225, 186)
        Me.lbRekvirentNavn.TabIndex = 42
        Me.lbRekvirentNavn.Text = "Label3"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.SlutdatoLabel1)
        Me.GroupBox5.Controls.Add(Me.StartdatoLabel1)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.KundeTypeLabel1)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(BagageLabel)
        Me.GroupBox5.Controls.Add(AflAdresseLabel)
        Me.GroupBox5.Controls.Add(AfhAdresseLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(330, 144)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(361, 205)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Skabelon - køreplan ..."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(144, 170)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 13
        Me.Label32.Text = "-"
        '
        'SlutdatoLabel1
        '
        Me.SlutdatoLabel1.AutoSize = True
        Me.SlutdatoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Slutdato", True))
        Me.SlutdatoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.SlutdatoLabel1.Location = New System.Drawing.Point(160, 170)
        Me.SlutdatoLabel1.Name = "SlutdatoLabel1"
        Me.SlutdatoLabel1.Size = New System.Drawing.Size(61, 13)
        Me.SlutdatoLabel1.TabIndex = 12
        Me.SlutdatoLabel1.Text = "24-12-2015"
        '
        'StartdatoLabel1
        '
        Me.StartdatoLabel1.AutoSize = True
        Me.StartdatoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Startdato", True))
        Me.StartdatoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.StartdatoLabel1.Location = New System.Drawing.Point(77, 170)
        Me.StartdatoLabel1.Name = "StartdatoLabel1"
        Me.StartdatoLabel1.Size = New System.Drawing.Size(61, 13)
        Me.StartdatoLabel1.TabIndex = 11
        Me.StartdatoLabel1.Text = "24-12-2015"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(13, 170)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Gældende"
        '
        'KundeTypeLabel1
        '
        Me.KundeTypeLabel1.AutoSize = True
        Me.KundeTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KundeType", True))
        Me.KundeTypeLabel1.ForeColor = System.Drawing.Color.Blue
        Me.KundeTypeLabel1.Location = New System.Drawing.Point(77, 136)
        Me.KundeTypeLabel1.Name = "KundeTypeLabel1"
        Me.KundeTypeLabel1.Size = New System.Drawing.Size(45, 13)
        Me.KundeTypeLabel1.TabIndex = 9
        Me.KundeTypeLabel1.Text = "Label30"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 136)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 13)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Type"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Bagage", True))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(77, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Label19"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AflAdresse", True))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(77, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Label18"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AfhAdresse", True))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(77, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Label17"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Adresser for"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.KundeUgePlanDataGridView)
        Me.GroupBox2.Controls.Add(Me.ButtonNyTransport)
        Me.GroupBox2.Controls.Add(Me.ButtonPrisSatning)
        Me.GroupBox2.Controls.Add(Me.ButtonRedigerTransport)
        Me.GroupBox2.Controls.Add(Me.ButtonSletTransport)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 355)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(931, 176)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ugeplan"
        '
        'KundeUgePlanDataGridView
        '
        Me.KundeUgePlanDataGridView.AllowUserToAddRows = False
        Me.KundeUgePlanDataGridView.AllowUserToDeleteRows = False
        Me.KundeUgePlanDataGridView.AllowUserToResizeRows = False
        Me.KundeUgePlanDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KundeUgePlanDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KundeUgePlanDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.KundeUgePlanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KundeUgePlanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn86, Me.MasterSlutDato, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn87})
        Me.KundeUgePlanDataGridView.DataSource = Me.KundeUgePlanBindingSource
        Me.KundeUgePlanDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.KundeUgePlanDataGridView.MultiSelect = False
        Me.KundeUgePlanDataGridView.Name = "KundeUgePlanDataGridView"
        Me.KundeUgePlanDataGridView.ReadOnly = True
        Me.KundeUgePlanDataGridView.RowHeadersVisible = False
        Me.KundeUgePlanDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KundeUgePlanDataGridView.Size = New System.Drawing.Size(919, 122)
        Me.KundeUgePlanDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Ugedag"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Ugedag"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Width = 60
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "MasterStartDato"
        DataGridViewCellStyle3.Format = "d"
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn86.HeaderText = "Startdato"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Width = 80
        '
        'MasterSlutDato
        '
        Me.MasterSlutDato.DataPropertyName = "MasterSlutDato"
        DataGridViewCellStyle4.Format = "d"
        Me.MasterSlutDato.DefaultCellStyle = DataGridViewCellStyle4
        Me.MasterSlutDato.HeaderText = "Slutdato"
        Me.MasterSlutDato.Name = "MasterSlutDato"
        Me.MasterSlutDato.ReadOnly = True
        Me.MasterSlutDato.Width = 80
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "AfgangTid"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Afg."
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 40
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Afgangsted"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 150
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "AnkomstSted"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Width = 150
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "AnkomstTid"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Ank."
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 40
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Bagage"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Bagage"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "RekvirentNavn"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Rekvirent"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.Width = 150
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Vogn"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Vogn"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Width = 80
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Koreuger"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Uger"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Width = 80
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Pris"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn75.HeaderText = "Pris"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Width = 80
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Bemærkning"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Bemærkning"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Width = 300
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "PassagerID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "PassagerID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "KoreTurIdent"
        Me.DataGridViewTextBoxColumn20.HeaderText = "KoreTurIdent"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "KorselIdent"
        Me.DataGridViewTextBoxColumn21.HeaderText = "KorselIdent"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MasterPassagerIdent"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MasterPassagerIdent"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "RekvirentIdent"
        Me.DataGridViewTextBoxColumn23.HeaderText = "RekvirentIdent"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "KundeIdent"
        Me.DataGridViewTextBoxColumn24.HeaderText = "KundeIdent"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "AntalPassagerer"
        Me.DataGridViewTextBoxColumn25.HeaderText = "AntalPassagerer"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Status"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Status"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Distance"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Distance"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Visible = False
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Gruppe"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Gruppe"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Visible = False
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "ChaufforNavn"
        Me.DataGridViewTextBoxColumn79.HeaderText = "ChaufforNavn"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Visible = False
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "VagtTekst"
        Me.DataGridViewTextBoxColumn80.HeaderText = "VagtTekst"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Visible = False
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "Status1"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Status1"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Visible = False
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "AutoType"
        Me.DataGridViewTextBoxColumn85.HeaderText = "AutoType"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Visible = False
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "Priskode"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Priskode"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        Me.DataGridViewTextBoxColumn87.Visible = False
        '
        'KundeUgePlanBindingSource
        '
        Me.KundeUgePlanBindingSource.DataMember = "KundeUgePlan"
        Me.KundeUgePlanBindingSource.DataSource = Me.DsKundeKort
        '
        'ButtonNyTransport
        '
        Me.ButtonNyTransport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNyTransport.Location = New System.Drawing.Point(688, 147)
        Me.ButtonNyTransport.Name = "ButtonNyTransport"
        Me.ButtonNyTransport.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNyTransport.TabIndex = 2
        Me.ButtonNyTransport.Text = "N&y"
        Me.ButtonNyTransport.UseVisualStyleBackColor = True
        '
        'ButtonPrisSatning
        '
        Me.ButtonPrisSatning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrisSatning.Location = New System.Drawing.Point(6, 147)
        Me.ButtonPrisSatning.Name = "ButtonPrisSatning"
        Me.ButtonPrisSatning.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPrisSatning.TabIndex = 7
        Me.ButtonPrisSatning.Text = "&Prissætning"
        Me.ButtonPrisSatning.UseVisualStyleBackColor = True
        '
        'ButtonRedigerTransport
        '
        Me.ButtonRedigerTransport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerTransport.Location = New System.Drawing.Point(769, 147)
        Me.ButtonRedigerTransport.Name = "ButtonRedigerTransport"
        Me.ButtonRedigerTransport.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerTransport.TabIndex = 3
        Me.ButtonRedigerTransport.Text = "R&edigér"
        Me.ButtonRedigerTransport.UseVisualStyleBackColor = True
        '
        'ButtonSletTransport
        '
        Me.ButtonSletTransport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletTransport.Location = New System.Drawing.Point(850, 147)
        Me.ButtonSletTransport.Name = "ButtonSletTransport"
        Me.ButtonSletTransport.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletTransport.TabIndex = 4
        Me.ButtonSletTransport.Text = "S&let"
        Me.ButtonSletTransport.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.lbEAN)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.lbAtt)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 144)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 205)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bilag..."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Opdeling", True))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(96, 170)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Label28"
        Me.Label28.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(14, 170)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Opdeling"
        Me.Label24.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "KommuneNavn", True))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(96, 136)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Label20"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "RekvirentNavn", True))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(96, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Label9"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 137)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Hjemkommune"
        '
        'lbEAN
        '
        Me.lbEAN.AutoSize = True
        Me.lbEAN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "EANNummer", True))
        Me.lbEAN.ForeColor = System.Drawing.Color.Blue
        Me.lbEAN.Location = New System.Drawing.Point(96, 97)
        Me.lbEAN.Name = "lbEAN"
        Me.lbEAN.Size = New System.Drawing.Size(39, 13)
        Me.lbEAN.TabIndex = 44
        Me.lbEAN.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "EAN"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Att."
        '
        'lbAtt
        '
        Me.lbAtt.AutoSize = True
        Me.lbAtt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "RekvSagsbehandler", True))
        Me.lbAtt.ForeColor = System.Drawing.Color.Blue
        Me.lbAtt.Location = New System.Drawing.Point(96, 75)
        Me.lbAtt.Name = "lbAtt"
        Me.lbAtt.Size = New System.Drawing.Size(39, 13)
        Me.lbAtt.TabIndex = 39
        Me.lbAtt.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Rekvirent"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ButtonKoert)
        Me.TabPage5.Controls.Add(Me.ButtonIndlaesKalender)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.ButtonRediger)
        Me.TabPage5.Controls.Add(Me.KalenderTil)
        Me.TabPage5.Controls.Add(Me.KalenderFra)
        Me.TabPage5.Controls.Add(Me.ButtonReset)
        Me.TabPage5.Controls.Add(Me.ButtonUdeblevet)
        Me.TabPage5.Controls.Add(Me.PlanlagtTransportDataGridView)
        Me.TabPage5.Controls.Add(Me.ButtonForgaeves)
        Me.TabPage5.Controls.Add(Me.ButtonAflyst)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(940, 531)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Kalender"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ButtonKoert
        '
        Me.ButtonKoert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonKoert.Location = New System.Drawing.Point(619, 505)
        Me.ButtonKoert.Name = "ButtonKoert"
        Me.ButtonKoert.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKoert.TabIndex = 10
        Me.ButtonKoert.Text = "Kørt"
        Me.ButtonKoert.UseVisualStyleBackColor = True
        '
        'ButtonIndlaesKalender
        '
        Me.ButtonIndlaesKalender.Location = New System.Drawing.Point(354, 4)
        Me.ButtonIndlaesKalender.Name = "ButtonIndlaesKalender"
        Me.ButtonIndlaesKalender.Size = New System.Drawing.Size(75, 23)
        Me.ButtonIndlaesKalender.TabIndex = 9
        Me.ButtonIndlaesKalender.Text = "Indlæs"
        Me.ButtonIndlaesKalender.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 13)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Periode"
        '
        'ButtonRediger
        '
        Me.ButtonRediger.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRediger.Location = New System.Drawing.Point(458, 505)
        Me.ButtonRediger.Name = "ButtonRediger"
        Me.ButtonRediger.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRediger.TabIndex = 2
        Me.ButtonRediger.Text = "Redigér"
        Me.ButtonRediger.UseVisualStyleBackColor = True
        '
        'KalenderTil
        '
        Me.KalenderTil.CustomFormat = "dddd dd-MM-yyyy"
        Me.KalenderTil.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KalenderTil.Location = New System.Drawing.Point(195, 6)
        Me.KalenderTil.Name = "KalenderTil"
        Me.KalenderTil.Size = New System.Drawing.Size(136, 20)
        Me.KalenderTil.TabIndex = 7
        '
        'KalenderFra
        '
        Me.KalenderFra.CustomFormat = "dddd dd-MM-yyyy"
        Me.KalenderFra.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KalenderFra.Location = New System.Drawing.Point(53, 6)
        Me.KalenderFra.Name = "KalenderFra"
        Me.KalenderFra.Size = New System.Drawing.Size(136, 20)
        Me.KalenderFra.TabIndex = 6
        '
        'ButtonReset
        '
        Me.ButtonReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonReset.Location = New System.Drawing.Point(3, 653)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(75, 23)
        Me.ButtonReset.TabIndex = 1
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        Me.ButtonReset.Visible = False
        '
        'ButtonUdeblevet
        '
        Me.ButtonUdeblevet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUdeblevet.Location = New System.Drawing.Point(862, 505)
        Me.ButtonUdeblevet.Name = "ButtonUdeblevet"
        Me.ButtonUdeblevet.Size = New System.Drawing.Size(75, 23)
        Me.ButtonUdeblevet.TabIndex = 4
        Me.ButtonUdeblevet.Text = "Udeblevet"
        Me.ButtonUdeblevet.UseVisualStyleBackColor = True
        '
        'PlanlagtTransportDataGridView
        '
        Me.PlanlagtTransportDataGridView.AllowUserToAddRows = False
        Me.PlanlagtTransportDataGridView.AllowUserToDeleteRows = False
        Me.PlanlagtTransportDataGridView.AllowUserToResizeRows = False
        Me.PlanlagtTransportDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlanlagtTransportDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PlanlagtTransportDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.PlanlagtTransportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PlanlagtTransportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ugedag, Me.DataGridViewTextBoxColumn37, Me.Dato, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn40, Me.Status, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.Vogn, Me.ChaufforNavn, Me.VagtTekst, Me.DataGridViewTextBoxColumn45})
        Me.PlanlagtTransportDataGridView.DataSource = Me.PlanlagtTransportBindingSource
        Me.PlanlagtTransportDataGridView.Location = New System.Drawing.Point(3, 32)
        Me.PlanlagtTransportDataGridView.Name = "PlanlagtTransportDataGridView"
        Me.PlanlagtTransportDataGridView.ReadOnly = True
        Me.PlanlagtTransportDataGridView.RowHeadersVisible = False
        Me.PlanlagtTransportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PlanlagtTransportDataGridView.Size = New System.Drawing.Size(934, 467)
        Me.PlanlagtTransportDataGridView.TabIndex = 0
        '
        'Ugedag
        '
        Me.Ugedag.DataPropertyName = "Ugedag"
        Me.Ugedag.HeaderText = ""
        Me.Ugedag.Name = "Ugedag"
        Me.Ugedag.ReadOnly = True
        Me.Ugedag.Width = 70
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Dato1"
        DataGridViewCellStyle7.Format = "d"
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn37.HeaderText = "Dato"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 80
        '
        'Dato
        '
        Me.Dato.DataPropertyName = "Dato"
        Me.Dato.HeaderText = "Datoxxx"
        Me.Dato.Name = "Dato"
        Me.Dato.ReadOnly = True
        Me.Dato.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "PassagerID"
        Me.DataGridViewTextBoxColumn35.HeaderText = "PassagerID"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "KoreTurIdent"
        Me.DataGridViewTextBoxColumn36.HeaderText = "KoreTurIdent"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MasterPassagerIdent"
        Me.DataGridViewTextBoxColumn38.HeaderText = "MasterPassagerIdent"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "AfgangTid"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Afg."
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 60
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Afgangsted"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 200
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "AnkomstSted"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 200
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "AnkomstTid"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Ank."
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 60
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 60
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "RekvirentNavn"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Rekvirent"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 150
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Bemærkning"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Bemærkning"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 200
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Bagage"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Bagage"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 150
        '
        'Vogn
        '
        Me.Vogn.DataPropertyName = "Vogn"
        Me.Vogn.HeaderText = "Vogn"
        Me.Vogn.Name = "Vogn"
        Me.Vogn.ReadOnly = True
        '
        'ChaufforNavn
        '
        Me.ChaufforNavn.DataPropertyName = "ChaufforNavn"
        Me.ChaufforNavn.HeaderText = ""
        Me.ChaufforNavn.Name = "ChaufforNavn"
        Me.ChaufforNavn.ReadOnly = True
        Me.ChaufforNavn.Visible = False
        '
        'VagtTekst
        '
        Me.VagtTekst.DataPropertyName = "VagtTekst"
        Me.VagtTekst.HeaderText = ""
        Me.VagtTekst.Name = "VagtTekst"
        Me.VagtTekst.ReadOnly = True
        Me.VagtTekst.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "KundeIdent"
        Me.DataGridViewTextBoxColumn45.HeaderText = "KundeIdent"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'PlanlagtTransportBindingSource
        '
        Me.PlanlagtTransportBindingSource.DataMember = "PlanlagtTransport"
        Me.PlanlagtTransportBindingSource.DataSource = Me.DsKundeKort
        '
        'ButtonForgaeves
        '
        Me.ButtonForgaeves.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonForgaeves.Location = New System.Drawing.Point(781, 505)
        Me.ButtonForgaeves.Name = "ButtonForgaeves"
        Me.ButtonForgaeves.Size = New System.Drawing.Size(75, 23)
        Me.ButtonForgaeves.TabIndex = 5
        Me.ButtonForgaeves.Text = "Forgæves"
        Me.ButtonForgaeves.UseVisualStyleBackColor = True
        '
        'ButtonAflyst
        '
        Me.ButtonAflyst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAflyst.Location = New System.Drawing.Point(700, 505)
        Me.ButtonAflyst.Name = "ButtonAflyst"
        Me.ButtonAflyst.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAflyst.TabIndex = 3
        Me.ButtonAflyst.Text = "Aflyst"
        Me.ButtonAflyst.UseVisualStyleBackColor = True
        '
        'btnSletKunde
        '
        Me.btnSletKunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSletKunde.Location = New System.Drawing.Point(146, 546)
        Me.btnSletKunde.Name = "btnSletKunde"
        Me.btnSletKunde.Size = New System.Drawing.Size(90, 23)
        Me.btnSletKunde.TabIndex = 6
        Me.btnSletKunde.Text = "&Slet kunde"
        Me.btnSletKunde.UseVisualStyleBackColor = True
        '
        'btnNyKunde
        '
        Me.btnNyKunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNyKunde.Location = New System.Drawing.Point(242, 546)
        Me.btnNyKunde.Name = "btnNyKunde"
        Me.btnNyKunde.Size = New System.Drawing.Size(90, 23)
        Me.btnNyKunde.TabIndex = 7
        Me.btnNyKunde.Text = "&Ny kunde"
        Me.btnNyKunde.UseVisualStyleBackColor = True
        '
        'ButtonRedigerKunde
        '
        Me.ButtonRedigerKunde.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerKunde.Location = New System.Drawing.Point(50, 546)
        Me.ButtonRedigerKunde.Name = "ButtonRedigerKunde"
        Me.ButtonRedigerKunde.Size = New System.Drawing.Size(90, 23)
        Me.ButtonRedigerKunde.TabIndex = 8
        Me.ButtonRedigerKunde.Text = "&Redigér kunde"
        Me.ButtonRedigerKunde.UseVisualStyleBackColor = True
        '
        'TextBoxKundeFilter
        '
        Me.TextBoxKundeFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxKundeFilter.Location = New System.Drawing.Point(71, 12)
        Me.TextBoxKundeFilter.Name = "TextBoxKundeFilter"
        Me.TextBoxKundeFilter.Size = New System.Drawing.Size(175, 20)
        Me.TextBoxKundeFilter.TabIndex = 9
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 15)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Fillter/søg"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(273, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Vis alle"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Datoer"
        Me.BindingSource3.DataSource = Me.DsKundeKort
        '
        'KunderTableAdapter
        '
        Me.KunderTableAdapter.ClearBeforeFill = True
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'KommunerTableAdapter
        '
        Me.KommunerTableAdapter.ClearBeforeFill = True
        '
        'PlanlagtTransportTableAdapter
        '
        Me.PlanlagtTransportTableAdapter.ClearBeforeFill = True
        '
        'KundeUgePlanTableAdapter
        '
        Me.KundeUgePlanTableAdapter.ClearBeforeFill = True
        '
        'formKundeKort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 581)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBoxKundeFilter)
        Me.Controls.Add(Me.ButtonRedigerKunde)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSletKunde)
        Me.Controls.Add(Me.KunderDataGridView)
        Me.Controls.Add(Me.btnNyKunde)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formKundeKort"
        Me.Text = "KundeKort"
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFirma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KunderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKundeKort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.KundeUgePlanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundeUgePlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PlanlagtTransportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanlagtTransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
