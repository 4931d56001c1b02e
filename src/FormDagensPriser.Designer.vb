<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDagensPriser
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
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.DataGridView1 = New System.Windows.Forms.DataGridView()
    Me.DatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AfgangTidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AfgangStedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AnkomstStedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AnkomstTidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RekvirentNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.PrisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.PrisKodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Pristype = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.FakturaSatsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.SatsBelob = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DistanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BeregnetTid = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.VognDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ChaufforDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.PrisKodeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KoreTurIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KoreturStartGPS = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KoreturStartTid = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KoreturSlutGPS = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KoreturSlutTid = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.gpsDistance = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DagensTureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsDagensPriser = New calvaNex.dsDagensPriser()
    Me.StartDato = New System.Windows.Forms.DateTimePicker()
    Me.ButtonRedigerTur = New System.Windows.Forms.Button()
    Me.DagensPassagererBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DagensPassagererDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Pris = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ButtonBeregnBilag = New System.Windows.Forms.Button()
    Me.ButtonOpretTur = New System.Windows.Forms.Button()
    Me.ButtonRedigerPassager = New System.Windows.Forms.Button()
    Me.SlutDato = New System.Windows.Forms.DateTimePicker()
    Me.ComboBoxPrisKode = New System.Windows.Forms.ComboBox()
    Me.PrisKodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ComboBoxKontantType = New System.Windows.Forms.ComboBox()
    Me.KontantTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ComboBoxVogne = New System.Windows.Forms.ComboBox()
    Me.VogneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DagensTureTableAdapter = New calvaNex.dsDagensPriserTableAdapters.dagensTureTableAdapter()
    Me.DagensPassagererTableAdapter = New calvaNex.dsDagensPriserTableAdapters.DagensPassagererTableAdapter()
    Me.VogneTableAdapter = New calvaNex.dsDagensPriserTableAdapters.VogneTableAdapter()
    Me.PrisKodeTableAdapter = New calvaNex.dsDagensPriserTableAdapters.PrisKodeTableAdapter()
    Me.KontantTypeTableAdapter = New calvaNex.dsDagensPriserTableAdapters.KontantTypeTableAdapter()
    Me.ButtonXportExcel = New System.Windows.Forms.Button()
    Me.SaveBilag = New System.Windows.Forms.SaveFileDialog()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.CheckBoxHideAflyste = New System.Windows.Forms.CheckBox()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DagensTureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsDagensPriser, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DagensPassagererBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DagensPassagererDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrisKodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KontantTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VogneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me.GroupBox3.SuspendLayout()
    Me.SuspendLayout()
    '
    'DataGridView1
    '
    Me.DataGridView1.AllowUserToAddRows = False
    Me.DataGridView1.AllowUserToDeleteRows = False
    Me.DataGridView1.AllowUserToResizeColumns = False
    Me.DataGridView1.AllowUserToResizeRows = False
    Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DataGridView1.AutoGenerateColumns = False
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DatoDataGridViewTextBoxColumn, Me.AfgangTidDataGridViewTextBoxColumn, Me.AfgangStedDataGridViewTextBoxColumn, Me.AnkomstStedDataGridViewTextBoxColumn, Me.AnkomstTidDataGridViewTextBoxColumn, Me.RekvirentNavn, Me.StatusDataGridViewTextBoxColumn, Me.PrisDataGridViewTextBoxColumn, Me.PrisKodeDataGridViewTextBoxColumn, Me.Pristype, Me.FakturaSatsDataGridViewTextBoxColumn, Me.SatsBelob, Me.DistanceDataGridViewTextBoxColumn, Me.BeregnetTid, Me.VognDataGridViewTextBoxColumn, Me.ChaufforDataGridViewTextBoxColumn, Me.PrisKodeID, Me.KoreTurIDDataGridViewTextBoxColumn, Me.KoreturStartGPS, Me.KoreturStartTid, Me.KoreturSlutGPS, Me.KoreturSlutTid, Me.gpsDistance})
    Me.DataGridView1.DataSource = Me.DagensTureBindingSource
    Me.DataGridView1.Location = New System.Drawing.Point(12, 65)
    Me.DataGridView1.MultiSelect = False
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.ReadOnly = True
    Me.DataGridView1.RowHeadersVisible = False
    Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.DataGridView1.Size = New System.Drawing.Size(1474, 597)
    Me.DataGridView1.TabIndex = 0
    '
    'DatoDataGridViewTextBoxColumn
    '
    Me.DatoDataGridViewTextBoxColumn.DataPropertyName = "Dato"
    DataGridViewCellStyle20.Format = "d"
    Me.DatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
    Me.DatoDataGridViewTextBoxColumn.HeaderText = "Dato"
    Me.DatoDataGridViewTextBoxColumn.Name = "DatoDataGridViewTextBoxColumn"
    Me.DatoDataGridViewTextBoxColumn.ReadOnly = True
    Me.DatoDataGridViewTextBoxColumn.Width = 80
    '
    'AfgangTidDataGridViewTextBoxColumn
    '
    Me.AfgangTidDataGridViewTextBoxColumn.DataPropertyName = "AfgangTid"
    Me.AfgangTidDataGridViewTextBoxColumn.HeaderText = "Afg."
    Me.AfgangTidDataGridViewTextBoxColumn.Name = "AfgangTidDataGridViewTextBoxColumn"
    Me.AfgangTidDataGridViewTextBoxColumn.ReadOnly = True
    Me.AfgangTidDataGridViewTextBoxColumn.Width = 40
    '
    'AfgangStedDataGridViewTextBoxColumn
    '
    Me.AfgangStedDataGridViewTextBoxColumn.DataPropertyName = "AfgangSted"
    Me.AfgangStedDataGridViewTextBoxColumn.HeaderText = "Fra"
    Me.AfgangStedDataGridViewTextBoxColumn.Name = "AfgangStedDataGridViewTextBoxColumn"
    Me.AfgangStedDataGridViewTextBoxColumn.ReadOnly = True
    Me.AfgangStedDataGridViewTextBoxColumn.Width = 150
    '
    'AnkomstStedDataGridViewTextBoxColumn
    '
    Me.AnkomstStedDataGridViewTextBoxColumn.DataPropertyName = "AnkomstSted"
    Me.AnkomstStedDataGridViewTextBoxColumn.HeaderText = "Til"
    Me.AnkomstStedDataGridViewTextBoxColumn.Name = "AnkomstStedDataGridViewTextBoxColumn"
    Me.AnkomstStedDataGridViewTextBoxColumn.ReadOnly = True
    Me.AnkomstStedDataGridViewTextBoxColumn.Width = 150
    '
    'AnkomstTidDataGridViewTextBoxColumn
    '
    Me.AnkomstTidDataGridViewTextBoxColumn.DataPropertyName = "AnkomstTid"
    Me.AnkomstTidDataGridViewTextBoxColumn.HeaderText = "Ank."
    Me.AnkomstTidDataGridViewTextBoxColumn.Name = "AnkomstTidDataGridViewTextBoxColumn"
    Me.AnkomstTidDataGridViewTextBoxColumn.ReadOnly = True
    Me.AnkomstTidDataGridViewTextBoxColumn.Width = 40
    '
    'RekvirentNavn
    '
    Me.RekvirentNavn.DataPropertyName = "RekvirentNavn"
    Me.RekvirentNavn.HeaderText = "Rekvirent"
    Me.RekvirentNavn.Name = "RekvirentNavn"
    Me.RekvirentNavn.ReadOnly = True
    Me.RekvirentNavn.Width = 150
    '
    'StatusDataGridViewTextBoxColumn
    '
    Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
    Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
    Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
    Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
    '
    'PrisDataGridViewTextBoxColumn
    '
    Me.PrisDataGridViewTextBoxColumn.DataPropertyName = "Pris"
    DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle21.Format = "N2"
    Me.PrisDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
    Me.PrisDataGridViewTextBoxColumn.HeaderText = "Pris"
    Me.PrisDataGridViewTextBoxColumn.Name = "PrisDataGridViewTextBoxColumn"
    Me.PrisDataGridViewTextBoxColumn.ReadOnly = True
    Me.PrisDataGridViewTextBoxColumn.Width = 60
    '
    'PrisKodeDataGridViewTextBoxColumn
    '
    Me.PrisKodeDataGridViewTextBoxColumn.DataPropertyName = "PrisKode"
    Me.PrisKodeDataGridViewTextBoxColumn.HeaderText = "Priskode"
    Me.PrisKodeDataGridViewTextBoxColumn.Name = "PrisKodeDataGridViewTextBoxColumn"
    Me.PrisKodeDataGridViewTextBoxColumn.ReadOnly = True
    '
    'Pristype
    '
    Me.Pristype.DataPropertyName = "KontantPrisType"
    Me.Pristype.HeaderText = "Kontanttype"
    Me.Pristype.Name = "Pristype"
    Me.Pristype.ReadOnly = True
    '
    'FakturaSatsDataGridViewTextBoxColumn
    '
    Me.FakturaSatsDataGridViewTextBoxColumn.DataPropertyName = "FakturaSats"
    Me.FakturaSatsDataGridViewTextBoxColumn.HeaderText = "Sats"
    Me.FakturaSatsDataGridViewTextBoxColumn.Name = "FakturaSatsDataGridViewTextBoxColumn"
    Me.FakturaSatsDataGridViewTextBoxColumn.ReadOnly = True
    Me.FakturaSatsDataGridViewTextBoxColumn.Width = 120
    '
    'SatsBelob
    '
    Me.SatsBelob.DataPropertyName = "SatsTypeBelob"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle9.Format = "N2"
    Me.SatsBelob.DefaultCellStyle = DataGridViewCellStyle9
    Me.SatsBelob.HeaderText = ""
    Me.SatsBelob.Name = "SatsBelob"
    Me.SatsBelob.ReadOnly = True
    Me.SatsBelob.Width = 60
    '
    'DistanceDataGridViewTextBoxColumn
    '
    Me.DistanceDataGridViewTextBoxColumn.DataPropertyName = "Distance"
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle10.Format = "N2"
    Me.DistanceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
    Me.DistanceDataGridViewTextBoxColumn.HeaderText = "Km."
    Me.DistanceDataGridViewTextBoxColumn.Name = "DistanceDataGridViewTextBoxColumn"
    Me.DistanceDataGridViewTextBoxColumn.ReadOnly = True
    Me.DistanceDataGridViewTextBoxColumn.Width = 50
    '
    'BeregnetTid
    '
    Me.BeregnetTid.DataPropertyName = "BeregnetTid"
    DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle11.Format = "N2"
    Me.BeregnetTid.DefaultCellStyle = DataGridViewCellStyle11
    Me.BeregnetTid.HeaderText = "Timer"
    Me.BeregnetTid.Name = "BeregnetTid"
    Me.BeregnetTid.ReadOnly = True
    Me.BeregnetTid.Width = 50
    '
    'VognDataGridViewTextBoxColumn
    '
    Me.VognDataGridViewTextBoxColumn.DataPropertyName = "Vogn"
    Me.VognDataGridViewTextBoxColumn.HeaderText = "Vogn"
    Me.VognDataGridViewTextBoxColumn.Name = "VognDataGridViewTextBoxColumn"
    Me.VognDataGridViewTextBoxColumn.ReadOnly = True
    '
    'ChaufforDataGridViewTextBoxColumn
    '
    Me.ChaufforDataGridViewTextBoxColumn.DataPropertyName = "Chauffor"
    Me.ChaufforDataGridViewTextBoxColumn.HeaderText = "Chauffør"
    Me.ChaufforDataGridViewTextBoxColumn.Name = "ChaufforDataGridViewTextBoxColumn"
    Me.ChaufforDataGridViewTextBoxColumn.ReadOnly = True
    '
    'PrisKodeID
    '
    Me.PrisKodeID.DataPropertyName = "PrisKodeID"
    Me.PrisKodeID.HeaderText = "PrisKodeID"
    Me.PrisKodeID.Name = "PrisKodeID"
    Me.PrisKodeID.ReadOnly = True
    Me.PrisKodeID.Visible = False
    '
    'KoreTurIDDataGridViewTextBoxColumn
    '
    Me.KoreTurIDDataGridViewTextBoxColumn.DataPropertyName = "KoreTurID"
    Me.KoreTurIDDataGridViewTextBoxColumn.HeaderText = "KoreTurID"
    Me.KoreTurIDDataGridViewTextBoxColumn.Name = "KoreTurIDDataGridViewTextBoxColumn"
    Me.KoreTurIDDataGridViewTextBoxColumn.ReadOnly = True
    Me.KoreTurIDDataGridViewTextBoxColumn.Visible = False
    '
    'KoreturStartGPS
    '
    Me.KoreturStartGPS.DataPropertyName = "KoreturStartGPS"
    Me.KoreturStartGPS.HeaderText = "KoreturStartGPS"
    Me.KoreturStartGPS.Name = "KoreturStartGPS"
    Me.KoreturStartGPS.ReadOnly = True
    '
    'KoreturStartTid
    '
    Me.KoreturStartTid.DataPropertyName = "KoreturStartTid"
    Me.KoreturStartTid.HeaderText = "KoreturStartTid"
    Me.KoreturStartTid.Name = "KoreturStartTid"
    Me.KoreturStartTid.ReadOnly = True
    '
    'KoreturSlutGPS
    '
    Me.KoreturSlutGPS.DataPropertyName = "KoreturSlutGPS"
    Me.KoreturSlutGPS.HeaderText = "KoreturSlutGPS"
    Me.KoreturSlutGPS.Name = "KoreturSlutGPS"
    Me.KoreturSlutGPS.ReadOnly = True
    '
    'KoreturSlutTid
    '
    Me.KoreturSlutTid.DataPropertyName = "KoreturSlutTid"
    Me.KoreturSlutTid.HeaderText = "KoreturSlutTid"
    Me.KoreturSlutTid.Name = "KoreturSlutTid"
    Me.KoreturSlutTid.ReadOnly = True
    '
    'gpsDistance
    '
    Me.gpsDistance.DataPropertyName = "gpsDistance"
    Me.gpsDistance.HeaderText = "gpsDistance"
    Me.gpsDistance.Name = "gpsDistance"
    Me.gpsDistance.ReadOnly = True
    '
    'DagensTureBindingSource
    '
    Me.DagensTureBindingSource.DataMember = "dagensTure"
    Me.DagensTureBindingSource.DataSource = Me.DsDagensPriser
    '
    'DsDagensPriser
    '
    Me.DsDagensPriser.DataSetName = "dsDagensPriser"
    Me.DsDagensPriser.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'StartDato
    '
    Me.StartDato.CustomFormat = "dddd dd.MM.yyyy"
    Me.StartDato.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.StartDato.Location = New System.Drawing.Point(6, 19)
    Me.StartDato.Name = "StartDato"
    Me.StartDato.Size = New System.Drawing.Size(132, 20)
    Me.StartDato.TabIndex = 1
    '
    'ButtonRedigerTur
    '
    Me.ButtonRedigerTur.Location = New System.Drawing.Point(6, 16)
    Me.ButtonRedigerTur.Name = "ButtonRedigerTur"
    Me.ButtonRedigerTur.Size = New System.Drawing.Size(75, 23)
    Me.ButtonRedigerTur.TabIndex = 3
    Me.ButtonRedigerTur.Text = "Redigér"
    Me.ButtonRedigerTur.UseVisualStyleBackColor = True
    '
    'DagensPassagererBindingSource
    '
    Me.DagensPassagererBindingSource.DataMember = "dagensTure_DagensPassagerer"
    Me.DagensPassagererBindingSource.DataSource = Me.DagensTureBindingSource
    '
    'DagensPassagererDataGridView
    '
    Me.DagensPassagererDataGridView.AllowUserToAddRows = False
    Me.DagensPassagererDataGridView.AllowUserToDeleteRows = False
    Me.DagensPassagererDataGridView.AllowUserToResizeColumns = False
    Me.DagensPassagererDataGridView.AllowUserToResizeRows = False
    Me.DagensPassagererDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DagensPassagererDataGridView.AutoGenerateColumns = False
    DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DagensPassagererDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
    Me.DagensPassagererDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DagensPassagererDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.Status, Me.Pris, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4})
    Me.DagensPassagererDataGridView.DataSource = Me.DagensPassagererBindingSource
    Me.DagensPassagererDataGridView.Location = New System.Drawing.Point(1492, 65)
    Me.DagensPassagererDataGridView.MultiSelect = False
    Me.DagensPassagererDataGridView.Name = "DagensPassagererDataGridView"
    Me.DagensPassagererDataGridView.ReadOnly = True
    Me.DagensPassagererDataGridView.RowHeadersVisible = False
    Me.DagensPassagererDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.DagensPassagererDataGridView.Size = New System.Drawing.Size(420, 597)
    Me.DagensPassagererDataGridView.TabIndex = 5
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "KundeNavn"
    Me.DataGridViewTextBoxColumn3.HeaderText = "Kunde"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    Me.DataGridViewTextBoxColumn3.Width = 190
    '
    'Status
    '
    Me.Status.DataPropertyName = "Status"
    Me.Status.HeaderText = "Status"
    Me.Status.Name = "Status"
    Me.Status.ReadOnly = True
    Me.Status.Width = 50
    '
    'Pris
    '
    Me.Pris.DataPropertyName = "Pris"
    DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle22.Format = "N2"
    Me.Pris.DefaultCellStyle = DataGridViewCellStyle22
    Me.Pris.HeaderText = "Pris"
    Me.Pris.Name = "Pris"
    Me.Pris.ReadOnly = True
    Me.Pris.Width = 60
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "RekvirentNavn"
    Me.DataGridViewTextBoxColumn1.HeaderText = "Rekvirent"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.ReadOnly = True
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "KoreTurIdent"
    Me.DataGridViewTextBoxColumn2.HeaderText = "KoreTurIdent"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.ReadOnly = True
    Me.DataGridViewTextBoxColumn2.Visible = False
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "PassagerID"
    Me.DataGridViewTextBoxColumn4.HeaderText = "PassagerID"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Visible = False
    '
    'ButtonBeregnBilag
    '
    Me.ButtonBeregnBilag.Location = New System.Drawing.Point(198, 15)
    Me.ButtonBeregnBilag.Name = "ButtonBeregnBilag"
    Me.ButtonBeregnBilag.Size = New System.Drawing.Size(75, 23)
    Me.ButtonBeregnBilag.TabIndex = 6
    Me.ButtonBeregnBilag.Text = "&Beregn"
    Me.ButtonBeregnBilag.UseVisualStyleBackColor = True
    Me.ButtonBeregnBilag.Visible = False
    '
    'ButtonOpretTur
    '
    Me.ButtonOpretTur.Location = New System.Drawing.Point(164, 16)
    Me.ButtonOpretTur.Name = "ButtonOpretTur"
    Me.ButtonOpretTur.Size = New System.Drawing.Size(75, 23)
    Me.ButtonOpretTur.TabIndex = 8
    Me.ButtonOpretTur.Text = "Opret tur"
    Me.ButtonOpretTur.UseVisualStyleBackColor = True
    Me.ButtonOpretTur.Visible = False
    '
    'ButtonRedigerPassager
    '
    Me.ButtonRedigerPassager.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonRedigerPassager.Location = New System.Drawing.Point(1168, 19)
    Me.ButtonRedigerPassager.Name = "ButtonRedigerPassager"
    Me.ButtonRedigerPassager.Size = New System.Drawing.Size(75, 23)
    Me.ButtonRedigerPassager.TabIndex = 9
    Me.ButtonRedigerPassager.Text = "Rediger"
    Me.ButtonRedigerPassager.UseVisualStyleBackColor = True
    Me.ButtonRedigerPassager.Visible = False
    '
    'SlutDato
    '
    Me.SlutDato.CustomFormat = "dddd dd.MM.yyyy"
    Me.SlutDato.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.SlutDato.Location = New System.Drawing.Point(144, 19)
    Me.SlutDato.Name = "SlutDato"
    Me.SlutDato.Size = New System.Drawing.Size(132, 20)
    Me.SlutDato.TabIndex = 10
    '
    'ComboBoxPrisKode
    '
    Me.ComboBoxPrisKode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.ComboBoxPrisKode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.ComboBoxPrisKode.DataSource = Me.PrisKodeBindingSource
    Me.ComboBoxPrisKode.DisplayMember = "PrisKode"
    Me.ComboBoxPrisKode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBoxPrisKode.FormattingEnabled = True
    Me.ComboBoxPrisKode.Location = New System.Drawing.Point(197, 19)
    Me.ComboBoxPrisKode.MaxDropDownItems = 32
    Me.ComboBoxPrisKode.Name = "ComboBoxPrisKode"
    Me.ComboBoxPrisKode.Size = New System.Drawing.Size(100, 21)
    Me.ComboBoxPrisKode.TabIndex = 12
    Me.ComboBoxPrisKode.ValueMember = "PrisKodeID"
    '
    'PrisKodeBindingSource
    '
    Me.PrisKodeBindingSource.DataMember = "PrisKode"
    Me.PrisKodeBindingSource.DataSource = Me.DsDagensPriser
    '
    'ComboBoxKontantType
    '
    Me.ComboBoxKontantType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.ComboBoxKontantType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.ComboBoxKontantType.DataSource = Me.KontantTypeBindingSource
    Me.ComboBoxKontantType.DisplayMember = "KontantType"
    Me.ComboBoxKontantType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBoxKontantType.FormattingEnabled = True
    Me.ComboBoxKontantType.Location = New System.Drawing.Point(299, 19)
    Me.ComboBoxKontantType.Name = "ComboBoxKontantType"
    Me.ComboBoxKontantType.Size = New System.Drawing.Size(97, 21)
    Me.ComboBoxKontantType.TabIndex = 13
    Me.ComboBoxKontantType.ValueMember = "KontantTypeID"
    '
    'KontantTypeBindingSource
    '
    Me.KontantTypeBindingSource.DataMember = "KontantType"
    Me.KontantTypeBindingSource.DataSource = Me.DsDagensPriser
    '
    'ComboBoxVogne
    '
    Me.ComboBoxVogne.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.ComboBoxVogne.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.ComboBoxVogne.DataSource = Me.VogneBindingSource
    Me.ComboBoxVogne.DisplayMember = "Vogn"
    Me.ComboBoxVogne.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBoxVogne.DropDownWidth = 200
    Me.ComboBoxVogne.FormattingEnabled = True
    Me.ComboBoxVogne.Location = New System.Drawing.Point(679, 19)
    Me.ComboBoxVogne.MaxDropDownItems = 32
    Me.ComboBoxVogne.Name = "ComboBoxVogne"
    Me.ComboBoxVogne.Size = New System.Drawing.Size(98, 21)
    Me.ComboBoxVogne.TabIndex = 14
    Me.ComboBoxVogne.ValueMember = "VognID"
    '
    'VogneBindingSource
    '
    Me.VogneBindingSource.DataMember = "Vogne"
    Me.VogneBindingSource.DataSource = Me.DsDagensPriser
    '
    'DagensTureTableAdapter
    '
    Me.DagensTureTableAdapter.ClearBeforeFill = True
    '
    'DagensPassagererTableAdapter
    '
    Me.DagensPassagererTableAdapter.ClearBeforeFill = True
    '
    'VogneTableAdapter
    '
    Me.VogneTableAdapter.ClearBeforeFill = True
    '
    'PrisKodeTableAdapter
    '
    Me.PrisKodeTableAdapter.ClearBeforeFill = True
    '
    'KontantTypeTableAdapter
    '
    Me.KontantTypeTableAdapter.ClearBeforeFill = True
    '
    'ButtonXportExcel
    '
    Me.ButtonXportExcel.Location = New System.Drawing.Point(87, 16)
    Me.ButtonXportExcel.Name = "ButtonXportExcel"
    Me.ButtonXportExcel.Size = New System.Drawing.Size(75, 23)
    Me.ButtonXportExcel.TabIndex = 19
    Me.ButtonXportExcel.Text = "Til Excel"
    Me.ButtonXportExcel.UseVisualStyleBackColor = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.StartDato)
    Me.GroupBox1.Controls.Add(Me.SlutDato)
    Me.GroupBox1.Location = New System.Drawing.Point(12, 11)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(283, 48)
    Me.GroupBox1.TabIndex = 20
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Periode"
    '
    'GroupBox2
    '
    Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBox2.Controls.Add(Me.CheckBoxHideAflyste)
    Me.GroupBox2.Controls.Add(Me.ComboBoxPrisKode)
    Me.GroupBox2.Controls.Add(Me.ComboBoxKontantType)
    Me.GroupBox2.Controls.Add(Me.ButtonRedigerPassager)
    Me.GroupBox2.Controls.Add(Me.ComboBoxVogne)
    Me.GroupBox2.Location = New System.Drawing.Point(588, 11)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(1324, 48)
    Me.GroupBox2.TabIndex = 21
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "Filter"
    '
    'CheckBoxHideAflyste
    '
    Me.CheckBoxHideAflyste.AutoSize = True
    Me.CheckBoxHideAflyste.Location = New System.Drawing.Point(41, 21)
    Me.CheckBoxHideAflyste.Name = "CheckBoxHideAflyste"
    Me.CheckBoxHideAflyste.Size = New System.Drawing.Size(82, 17)
    Me.CheckBoxHideAflyste.TabIndex = 15
    Me.CheckBoxHideAflyste.Text = "Skjul aflyste"
    Me.CheckBoxHideAflyste.UseVisualStyleBackColor = True
    '
    'GroupBox3
    '
    Me.GroupBox3.Controls.Add(Me.ButtonRedigerTur)
    Me.GroupBox3.Controls.Add(Me.ButtonXportExcel)
    Me.GroupBox3.Controls.Add(Me.ButtonBeregnBilag)
    Me.GroupBox3.Controls.Add(Me.ButtonOpretTur)
    Me.GroupBox3.Location = New System.Drawing.Point(301, 12)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(281, 47)
    Me.GroupBox3.TabIndex = 22
    Me.GroupBox3.TabStop = False
    '
    'FormDagensPriser
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1924, 674)
    Me.ControlBox = False
    Me.Controls.Add(Me.GroupBox3)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.DagensPassagererDataGridView)
    Me.Controls.Add(Me.DataGridView1)
    Me.Name = "FormDagensPriser"
    Me.ShowInTaskbar = False
    Me.Text = "Bilag"
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DagensTureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsDagensPriser, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DagensPassagererBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DagensPassagererDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrisKodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KontantTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VogneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.GroupBox3.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DagensTureBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DsDagensPriser As calvaNex.dsDagensPriser
  Friend WithEvents DagensTureTableAdapter As calvaNex.dsDagensPriserTableAdapters.dagensTureTableAdapter
  Friend WithEvents StartDato As System.Windows.Forms.DateTimePicker
  Friend WithEvents RekvirentIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ButtonRedigerTur As System.Windows.Forms.Button
  Friend WithEvents DagensPassagererBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DagensPassagererTableAdapter As calvaNex.dsDagensPriserTableAdapters.DagensPassagererTableAdapter
  Friend WithEvents DagensPassagererDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents ButtonBeregnBilag As System.Windows.Forms.Button
  Friend WithEvents ButtonOpretTur As System.Windows.Forms.Button
  Friend WithEvents MasterKoreTurIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AutoTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AutoDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KoreUgerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Pris As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ButtonRedigerPassager As System.Windows.Forms.Button
  Friend WithEvents SlutDato As System.Windows.Forms.DateTimePicker
  Friend WithEvents ComboBoxPrisKode As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBoxKontantType As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBoxVogne As System.Windows.Forms.ComboBox
  Friend WithEvents VogneBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents VogneTableAdapter As calvaNex.dsDagensPriserTableAdapters.VogneTableAdapter
  Friend WithEvents PrisKodeBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents PrisKodeTableAdapter As calvaNex.dsDagensPriserTableAdapters.PrisKodeTableAdapter
  Friend WithEvents KontantTypeBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents KontantTypeTableAdapter As calvaNex.dsDagensPriserTableAdapters.KontantTypeTableAdapter
  Friend WithEvents ButtonXportExcel As System.Windows.Forms.Button
  Friend WithEvents SaveBilag As System.Windows.Forms.SaveFileDialog
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
  Friend WithEvents CheckBoxHideAflyste As System.Windows.Forms.CheckBox
  Friend WithEvents DatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AfgangTidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AfgangStedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AnkomstStedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AnkomstTidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RekvirentNavn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PrisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PrisKodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Pristype As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents FakturaSatsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents SatsBelob As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DistanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BeregnetTid As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents VognDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ChaufforDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PrisKodeID As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KoreTurIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KoreturStartGPS As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KoreturStartTid As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KoreturSlutGPS As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KoreturSlutTid As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents gpsDistance As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
