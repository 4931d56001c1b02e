<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUgeplanEditpassager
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
        Dim KoreUgerLabel As System.Windows.Forms.Label
        Dim RekvirentIdentLabel As System.Windows.Forms.Label
        Dim AfgangTidLabel As System.Windows.Forms.Label
        Dim AnkomstTidLabel As System.Windows.Forms.Label
        Dim AfgangstedLabel As System.Windows.Forms.Label
        Dim AnkomstStedLabel As System.Windows.Forms.Label
        Dim BemærkningLabel As System.Windows.Forms.Label
        Dim BagageLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.AntalPassagererTextBox = New System.Windows.Forms.TextBox()
        Me.KorePlanPassagerEditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUgePlan = New calvaNex.dsUgePlan()
        Me.BemærkningTextBox = New System.Windows.Forms.TextBox()
        Me.BagageTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxKunde = New System.Windows.Forms.ComboBox()
        Me.KunderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlannerPassagerer = New calvaNex.PlannerPassagerer()
        Me.RadioButtonAntalPassagerer = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKunde = New System.Windows.Forms.RadioButton()
        Me.KunderTableAdapter = New calvaNex.PlannerPassagererTableAdapters.KunderTableAdapter()
        Me.ComboBoxRekvirent = New System.Windows.Forms.ComboBox()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRekvirent = New calvaNex.dsRekvirent()
        Me.RekvirentTableAdapter = New calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter()
        Me.ComboBoxKoreUger = New System.Windows.Forms.ComboBox()
        Me.KoreUgerTekstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKoreUgerTekst = New calvaNex.dsKoreUgerTekst()
        Me.CheckBoxReturKorsel = New System.Windows.Forms.CheckBox()
        Me.KorePlanPassagerEditTableAdapter = New calvaNex.dsUgePlanTableAdapters.KorePlanPassagerEditTableAdapter()
        Me.KoreUgerTekstTableAdapter = New calvaNex.dsKoreUgerTekstTableAdapters.KoreUgerTekstTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LaastePassagererDataGridView = New System.Windows.Forms.DataGridView()
        Me.OverskrivDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangTidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfgangstedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstStedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnkomstTidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BemærkningDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BagageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekvirentIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassagerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KoreTurIdentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KoreUgerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LaastePassagererBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LaastePassagererTableAdapter = New calvaNex.dsUgePlanTableAdapters.LaastePassagererTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AfgangstedTextBox = New System.Windows.Forms.TextBox()
        Me.AfgangTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AnkomstStedTextBox = New System.Windows.Forms.TextBox()
        Me.AnkomstTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.PrisLabel2 = New System.Windows.Forms.Label()
        Me.PrisTextBox = New System.Windows.Forms.TextBox()
        Me.MasterStartDato = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MasterSlutDato = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New calvaNex.dsUgePlanTableAdapters.TableAdapterManager()
        KoreUgerLabel = New System.Windows.Forms.Label()
        RekvirentIdentLabel = New System.Windows.Forms.Label()
        AfgangTidLabel = New System.Windows.Forms.Label()
        AnkomstTidLabel = New System.Windows.Forms.Label()
        AfgangstedLabel = New System.Windows.Forms.Label()
        AnkomstStedLabel = New System.Windows.Forms.Label()
        BemærkningLabel = New System.Windows.Forms.Label()
        BagageLabel = New System.Windows.Forms.Label()
        CType(Me.KorePlanPassagerEditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUgePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlannerPassagerer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoreUgerTekstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKoreUgerTekst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LaastePassagererDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaastePassagererBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'KoreUgerLabel
        '
        KoreUgerLabel.AutoSize = True
        KoreUgerLabel.Location = New System.Drawing.Point(6, 136)
        KoreUgerLabel.Name = "KoreUgerLabel"
        KoreUgerLabel.Size = New System.Drawing.Size(30, 13)
        KoreUgerLabel.TabIndex = 18
        KoreUgerLabel.Text = "Uger"
        '
        'RekvirentIdentLabel
        '
        RekvirentIdentLabel.AutoSize = True
        RekvirentIdentLabel.Location = New System.Drawing.Point(289, 100)
        RekvirentIdentLabel.Name = "RekvirentIdentLabel"
        RekvirentIdentLabel.Size = New System.Drawing.Size(53, 13)
        RekvirentIdentLabel.TabIndex = 20
        RekvirentIdentLabel.Text = "Rekvirent"
        '
        'AfgangTidLabel
        '
        AfgangTidLabel.AutoSize = True
        AfgangTidLabel.Location = New System.Drawing.Point(6, 16)
        AfgangTidLabel.Name = "AfgangTidLabel"
        AfgangTidLabel.Size = New System.Drawing.Size(26, 13)
        AfgangTidLabel.TabIndex = 28
        AfgangTidLabel.Text = "Afg."
        '
        'AnkomstTidLabel
        '
        AnkomstTidLabel.AutoSize = True
        AnkomstTidLabel.Location = New System.Drawing.Point(570, 16)
        AnkomstTidLabel.Name = "AnkomstTidLabel"
        AnkomstTidLabel.Size = New System.Drawing.Size(29, 13)
        AnkomstTidLabel.TabIndex = 30
        AnkomstTidLabel.Text = "Ank."
        '
        'AfgangstedLabel
        '
        AfgangstedLabel.AutoSize = True
        AfgangstedLabel.Location = New System.Drawing.Point(48, 16)
        AfgangstedLabel.Name = "AfgangstedLabel"
        AfgangstedLabel.Size = New System.Drawing.Size(22, 13)
        AfgangstedLabel.TabIndex = 32
        AfgangstedLabel.Text = "Fra"
        '
        'AnkomstStedLabel
        '
        AnkomstStedLabel.AutoSize = True
        AnkomstStedLabel.Location = New System.Drawing.Point(309, 16)
        AnkomstStedLabel.Name = "AnkomstStedLabel"
        AnkomstStedLabel.Size = New System.Drawing.Size(18, 13)
        AnkomstStedLabel.TabIndex = 34
        AnkomstStedLabel.Text = "Til"
        '
        'BemærkningLabel
        '
        BemærkningLabel.AutoSize = True
        BemærkningLabel.Location = New System.Drawing.Point(6, 74)
        BemærkningLabel.Name = "BemærkningLabel"
        BemærkningLabel.Size = New System.Drawing.Size(67, 13)
        BemærkningLabel.TabIndex = 36
        BemærkningLabel.Text = "Bemærkning"
        '
        'BagageLabel
        '
        BagageLabel.AutoSize = True
        BagageLabel.Location = New System.Drawing.Point(6, 100)
        BagageLabel.Name = "BagageLabel"
        BagageLabel.Size = New System.Drawing.Size(44, 13)
        BagageLabel.TabIndex = 44
        BagageLabel.Text = "Bagage"
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(551, 277)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 3
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(632, 277)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 4
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'AntalPassagererTextBox
        '
        Me.AntalPassagererTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "AntalPassagerer", True))
        Me.AntalPassagererTextBox.Enabled = False
        Me.AntalPassagererTextBox.Location = New System.Drawing.Point(116, 45)
        Me.AntalPassagererTextBox.Name = "AntalPassagererTextBox"
        Me.AntalPassagererTextBox.Size = New System.Drawing.Size(30, 20)
        Me.AntalPassagererTextBox.TabIndex = 1
        '
        'KorePlanPassagerEditBindingSource
        '
        Me.KorePlanPassagerEditBindingSource.DataMember = "KorePlanPassagerEdit"
        Me.KorePlanPassagerEditBindingSource.DataSource = Me.DsUgePlan
        '
        'DsUgePlan
        '
        Me.DsUgePlan.DataSetName = "dsUgePlan"
        Me.DsUgePlan.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BemærkningTextBox
        '
        Me.BemærkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "Bemærkning", True))
        Me.BemærkningTextBox.Location = New System.Drawing.Point(79, 71)
        Me.BemærkningTextBox.MaxLength = 256
        Me.BemærkningTextBox.Name = "BemærkningTextBox"
        Me.BemærkningTextBox.Size = New System.Drawing.Size(530, 20)
        Me.BemærkningTextBox.TabIndex = 4
        '
        'BagageTextBox
        '
        Me.BagageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "Bagage", True))
        Me.BagageTextBox.Location = New System.Drawing.Point(79, 97)
        Me.BagageTextBox.MaxLength = 24
        Me.BagageTextBox.Name = "BagageTextBox"
        Me.BagageTextBox.Size = New System.Drawing.Size(153, 20)
        Me.BagageTextBox.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ComboBoxKunde)
        Me.GroupBox1.Controls.Add(Me.RadioButtonAntalPassagerer)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKunde)
        Me.GroupBox1.Controls.Add(Me.AntalPassagererTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ComboBoxKunde
        '
        Me.ComboBoxKunde.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxKunde.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxKunde.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxKunde.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KorePlanPassagerEditBindingSource, "KundeIdent", True))
        Me.ComboBoxKunde.DataSource = Me.KunderBindingSource
        Me.ComboBoxKunde.DisplayMember = "KundeNavn"
        Me.ComboBoxKunde.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKunde.FormattingEnabled = True
        Me.ComboBoxKunde.Location = New System.Drawing.Point(116, 18)
        Me.ComboBoxKunde.MaxDropDownItems = 32
        Me.ComboBoxKunde.Name = "ComboBoxKunde"
        Me.ComboBoxKunde.Size = New System.Drawing.Size(243, 21)
        Me.ComboBoxKunde.TabIndex = 0
        Me.ComboBoxKunde.ValueMember = "KundeID"
        '
        'KunderBindingSource
        '
        Me.KunderBindingSource.DataMember = "Kunder"
        Me.KunderBindingSource.DataSource = Me.PlannerPassagerer
        '
        'PlannerPassagerer
        '
        Me.PlannerPassagerer.DataSetName = "PlannerPassagerer"
        Me.PlannerPassagerer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadioButtonAntalPassagerer
        '
        Me.RadioButtonAntalPassagerer.AutoSize = True
        Me.RadioButtonAntalPassagerer.Location = New System.Drawing.Point(6, 46)
        Me.RadioButtonAntalPassagerer.Name = "RadioButtonAntalPassagerer"
        Me.RadioButtonAntalPassagerer.Size = New System.Drawing.Size(104, 17)
        Me.RadioButtonAntalPassagerer.TabIndex = 2
        Me.RadioButtonAntalPassagerer.Text = "Antal passagerer"
        Me.RadioButtonAntalPassagerer.UseVisualStyleBackColor = True
        '
        'RadioButtonKunde
        '
        Me.RadioButtonKunde.AutoSize = True
        Me.RadioButtonKunde.Checked = True
        Me.RadioButtonKunde.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonKunde.Name = "RadioButtonKunde"
        Me.RadioButtonKunde.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonKunde.TabIndex = 0
        Me.RadioButtonKunde.TabStop = True
        Me.RadioButtonKunde.Text = "Kunde"
        Me.RadioButtonKunde.UseVisualStyleBackColor = True
        '
        'KunderTableAdapter
        '
        Me.KunderTableAdapter.ClearBeforeFill = True
        '
        'ComboBoxRekvirent
        '
        Me.ComboBoxRekvirent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxRekvirent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxRekvirent.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KorePlanPassagerEditBindingSource, "RekvirentIdent", True))
        Me.ComboBoxRekvirent.DataSource = Me.RekvirentBindingSource
        Me.ComboBoxRekvirent.DisplayMember = "RekvirentNavn"
        Me.ComboBoxRekvirent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRekvirent.FormattingEnabled = True
        Me.ComboBoxRekvirent.Location = New System.Drawing.Point(348, 97)
        Me.ComboBoxRekvirent.MaxDropDownItems = 32
        Me.ComboBoxRekvirent.Name = "ComboBoxRekvirent"
        Me.ComboBoxRekvirent.Size = New System.Drawing.Size(261, 21)
        Me.ComboBoxRekvirent.TabIndex = 6
        Me.ComboBoxRekvirent.ValueMember = "RekvirentID"
        '
        'RekvirentBindingSource
        '
        Me.RekvirentBindingSource.DataMember = "Rekvirent"
        Me.RekvirentBindingSource.DataSource = Me.DsRekvirent
        '
        'DsRekvirent
        '
        Me.DsRekvirent.DataSetName = "dsRekvirent"
        Me.DsRekvirent.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'ComboBoxKoreUger
        '
        Me.ComboBoxKoreUger.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxKoreUger.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxKoreUger.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KorePlanPassagerEditBindingSource, "KoreUger", True))
        Me.ComboBoxKoreUger.DataSource = Me.KoreUgerTekstBindingSource
        Me.ComboBoxKoreUger.DisplayMember = "Tekst"
        Me.ComboBoxKoreUger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKoreUger.FormattingEnabled = True
        Me.ComboBoxKoreUger.Location = New System.Drawing.Point(79, 133)
        Me.ComboBoxKoreUger.Name = "ComboBoxKoreUger"
        Me.ComboBoxKoreUger.Size = New System.Drawing.Size(109, 21)
        Me.ComboBoxKoreUger.TabIndex = 7
        Me.ComboBoxKoreUger.ValueMember = "ID"
        '
        'KoreUgerTekstBindingSource
        '
        Me.KoreUgerTekstBindingSource.DataMember = "KoreUgerTekst"
        Me.KoreUgerTekstBindingSource.DataSource = Me.DsKoreUgerTekst
        '
        'DsKoreUgerTekst
        '
        Me.DsKoreUgerTekst.DataSetName = "dsKoreUgerTekst"
        Me.DsKoreUgerTekst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBoxReturKorsel
        '
        Me.CheckBoxReturKorsel.AutoSize = True
        Me.CheckBoxReturKorsel.Location = New System.Drawing.Point(292, 135)
        Me.CheckBoxReturKorsel.Name = "CheckBoxReturKorsel"
        Me.CheckBoxReturKorsel.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxReturKorsel.TabIndex = 8
        Me.CheckBoxReturKorsel.Text = "Opret returkørsel"
        Me.CheckBoxReturKorsel.UseVisualStyleBackColor = True
        '
        'KorePlanPassagerEditTableAdapter
        '
        Me.KorePlanPassagerEditTableAdapter.ClearBeforeFill = True
        '
        'KoreUgerTekstTableAdapter
        '
        Me.KoreUgerTekstTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LaastePassagererDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 238)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(32, 74)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'LaastePassagererDataGridView
        '
        Me.LaastePassagererDataGridView.AllowUserToAddRows = False
        Me.LaastePassagererDataGridView.AllowUserToDeleteRows = False
        Me.LaastePassagererDataGridView.AllowUserToResizeColumns = False
        Me.LaastePassagererDataGridView.AllowUserToResizeRows = False
        Me.LaastePassagererDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LaastePassagererDataGridView.AutoGenerateColumns = False
        Me.LaastePassagererDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LaastePassagererDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OverskrivDataGridViewCheckBoxColumn, Me.DatoDataGridViewTextBoxColumn, Me.AfgangTidDataGridViewTextBoxColumn, Me.AfgangstedDataGridViewTextBoxColumn, Me.AnkomstStedDataGridViewTextBoxColumn, Me.AnkomstTidDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.BemærkningDataGridViewTextBoxColumn, Me.BagageDataGridViewTextBoxColumn, Me.PrisDataGridViewTextBoxColumn, Me.RekvirentIdentDataGridViewTextBoxColumn, Me.PassagerIDDataGridViewTextBoxColumn, Me.KoreTurIdentDataGridViewTextBoxColumn, Me.KoreUgerDataGridViewTextBoxColumn})
        Me.LaastePassagererDataGridView.DataSource = Me.LaastePassagererBindingSource
        Me.LaastePassagererDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.LaastePassagererDataGridView.MultiSelect = False
        Me.LaastePassagererDataGridView.Name = "LaastePassagererDataGridView"
        Me.LaastePassagererDataGridView.RowHeadersVisible = False
        Me.LaastePassagererDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.LaastePassagererDataGridView.Size = New System.Drawing.Size(20, 49)
        Me.LaastePassagererDataGridView.TabIndex = 0
        '
        'OverskrivDataGridViewCheckBoxColumn
        '
        Me.OverskrivDataGridViewCheckBoxColumn.DataPropertyName = "Overskriv"
        Me.OverskrivDataGridViewCheckBoxColumn.HeaderText = "Overskriv"
        Me.OverskrivDataGridViewCheckBoxColumn.Name = "OverskrivDataGridViewCheckBoxColumn"
        Me.OverskrivDataGridViewCheckBoxColumn.Visible = False
        Me.OverskrivDataGridViewCheckBoxColumn.Width = 60
        '
        'DatoDataGridViewTextBoxColumn
        '
        Me.DatoDataGridViewTextBoxColumn.DataPropertyName = "Dato"
        DataGridViewCellStyle1.Format = "d"
        Me.DatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DatoDataGridViewTextBoxColumn.HeaderText = "Dato"
        Me.DatoDataGridViewTextBoxColumn.Name = "DatoDataGridViewTextBoxColumn"
        Me.DatoDataGridViewTextBoxColumn.Width = 80
        '
        'AfgangTidDataGridViewTextBoxColumn
        '
        Me.AfgangTidDataGridViewTextBoxColumn.DataPropertyName = "AfgangTid"
        Me.AfgangTidDataGridViewTextBoxColumn.HeaderText = "Afg."
        Me.AfgangTidDataGridViewTextBoxColumn.Name = "AfgangTidDataGridViewTextBoxColumn"
        Me.AfgangTidDataGridViewTextBoxColumn.Width = 60
        '
        'AfgangstedDataGridViewTextBoxColumn
        '
        Me.AfgangstedDataGridViewTextBoxColumn.DataPropertyName = "Afgangsted"
        Me.AfgangstedDataGridViewTextBoxColumn.HeaderText = "Fra"
        Me.AfgangstedDataGridViewTextBoxColumn.Name = "AfgangstedDataGridViewTextBoxColumn"
        Me.AfgangstedDataGridViewTextBoxColumn.Width = 150
        '
        'AnkomstStedDataGridViewTextBoxColumn
        '
        Me.AnkomstStedDataGridViewTextBoxColumn.DataPropertyName = "AnkomstSted"
        Me.AnkomstStedDataGridViewTextBoxColumn.HeaderText = "Til"
        Me.AnkomstStedDataGridViewTextBoxColumn.Name = "AnkomstStedDataGridViewTextBoxColumn"
        Me.AnkomstStedDataGridViewTextBoxColumn.Width = 150
        '
        'AnkomstTidDataGridViewTextBoxColumn
        '
        Me.AnkomstTidDataGridViewTextBoxColumn.DataPropertyName = "AnkomstTid"
        Me.AnkomstTidDataGridViewTextBoxColumn.HeaderText = "Ank."
        Me.AnkomstTidDataGridViewTextBoxColumn.Name = "AnkomstTidDataGridViewTextBoxColumn"
        Me.AnkomstTidDataGridViewTextBoxColumn.Width = 60
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.Width = 60
        '
        'BemærkningDataGridViewTextBoxColumn
        '
        Me.BemærkningDataGridViewTextBoxColumn.DataPropertyName = "Bemærkning"
        Me.BemærkningDataGridViewTextBoxColumn.HeaderText = "Bemærkning"
        Me.BemærkningDataGridViewTextBoxColumn.Name = "BemærkningDataGridViewTextBoxColumn"
        '
        'BagageDataGridViewTextBoxColumn
        '
        Me.BagageDataGridViewTextBoxColumn.DataPropertyName = "Bagage"
        Me.BagageDataGridViewTextBoxColumn.HeaderText = "Bagage"
        Me.BagageDataGridViewTextBoxColumn.Name = "BagageDataGridViewTextBoxColumn"
        '
        'PrisDataGridViewTextBoxColumn
        '
        Me.PrisDataGridViewTextBoxColumn.DataPropertyName = "Pris"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.PrisDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PrisDataGridViewTextBoxColumn.HeaderText = "Pris"
        Me.PrisDataGridViewTextBoxColumn.Name = "PrisDataGridViewTextBoxColumn"
        Me.PrisDataGridViewTextBoxColumn.Width = 80
        '
        'RekvirentIdentDataGridViewTextBoxColumn
        '
        Me.RekvirentIdentDataGridViewTextBoxColumn.DataPropertyName = "RekvirentIdent"
        Me.RekvirentIdentDataGridViewTextBoxColumn.HeaderText = "RekvirentIdent"
        Me.RekvirentIdentDataGridViewTextBoxColumn.Name = "RekvirentIdentDataGridViewTextBoxColumn"
        Me.RekvirentIdentDataGridViewTextBoxColumn.Visible = False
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
        Me.KoreTurIdentDataGridViewTextBoxColumn.Visible = False
        '
        'KoreUgerDataGridViewTextBoxColumn
        '
        Me.KoreUgerDataGridViewTextBoxColumn.DataPropertyName = "KoreUger"
        Me.KoreUgerDataGridViewTextBoxColumn.HeaderText = "KoreUger"
        Me.KoreUgerDataGridViewTextBoxColumn.Name = "KoreUgerDataGridViewTextBoxColumn"
        Me.KoreUgerDataGridViewTextBoxColumn.Visible = False
        '
        'LaastePassagererBindingSource
        '
        Me.LaastePassagererBindingSource.DataMember = "LaastePassagerer"
        Me.LaastePassagererBindingSource.DataSource = Me.DsUgePlan
        '
        'LaastePassagererTableAdapter
        '
        Me.LaastePassagererTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.AfgangstedTextBox)
        Me.GroupBox3.Controls.Add(Me.AfgangTidMaskedTextBox)
        Me.GroupBox3.Controls.Add(Me.AnkomstStedTextBox)
        Me.GroupBox3.Controls.Add(Me.AnkomstTidMaskedTextBox)
        Me.GroupBox3.Controls.Add(Me.PrisLabel2)
        Me.GroupBox3.Controls.Add(Me.PrisTextBox)
        Me.GroupBox3.Controls.Add(AfgangTidLabel)
        Me.GroupBox3.Controls.Add(Me.BagageTextBox)
        Me.GroupBox3.Controls.Add(Me.CheckBoxReturKorsel)
        Me.GroupBox3.Controls.Add(BagageLabel)
        Me.GroupBox3.Controls.Add(Me.ComboBoxKoreUger)
        Me.GroupBox3.Controls.Add(Me.BemærkningTextBox)
        Me.GroupBox3.Controls.Add(Me.ComboBoxRekvirent)
        Me.GroupBox3.Controls.Add(BemærkningLabel)
        Me.GroupBox3.Controls.Add(AnkomstStedLabel)
        Me.GroupBox3.Controls.Add(KoreUgerLabel)
        Me.GroupBox3.Controls.Add(AfgangstedLabel)
        Me.GroupBox3.Controls.Add(RekvirentIdentLabel)
        Me.GroupBox3.Controls.Add(AnkomstTidLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(695, 175)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'AfgangstedTextBox
        '
        Me.AfgangstedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "Afgangsted", True))
        Me.AfgangstedTextBox.Location = New System.Drawing.Point(51, 32)
        Me.AfgangstedTextBox.Name = "AfgangstedTextBox"
        Me.AfgangstedTextBox.Size = New System.Drawing.Size(254, 20)
        Me.AfgangstedTextBox.TabIndex = 1
        '
        'AfgangTidMaskedTextBox
        '
        Me.AfgangTidMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "AfgangTid", True))
        Me.AfgangTidMaskedTextBox.Location = New System.Drawing.Point(9, 32)
        Me.AfgangTidMaskedTextBox.Mask = "00:00"
        Me.AfgangTidMaskedTextBox.Name = "AfgangTidMaskedTextBox"
        Me.AfgangTidMaskedTextBox.Size = New System.Drawing.Size(36, 20)
        Me.AfgangTidMaskedTextBox.TabIndex = 0
        '
        'AnkomstStedTextBox
        '
        Me.AnkomstStedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "AnkomstSted", True))
        Me.AnkomstStedTextBox.Location = New System.Drawing.Point(312, 32)
        Me.AnkomstStedTextBox.Name = "AnkomstStedTextBox"
        Me.AnkomstStedTextBox.Size = New System.Drawing.Size(255, 20)
        Me.AnkomstStedTextBox.TabIndex = 2
        '
        'AnkomstTidMaskedTextBox
        '
        Me.AnkomstTidMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "AnkomstTid", True))
        Me.AnkomstTidMaskedTextBox.Location = New System.Drawing.Point(573, 32)
        Me.AnkomstTidMaskedTextBox.Mask = "00:00"
        Me.AnkomstTidMaskedTextBox.Name = "AnkomstTidMaskedTextBox"
        Me.AnkomstTidMaskedTextBox.Size = New System.Drawing.Size(36, 20)
        Me.AnkomstTidMaskedTextBox.TabIndex = 3
        '
        'PrisLabel2
        '
        Me.PrisLabel2.AutoSize = True
        Me.PrisLabel2.Location = New System.Drawing.Point(479, 136)
        Me.PrisLabel2.Name = "PrisLabel2"
        Me.PrisLabel2.Size = New System.Drawing.Size(24, 13)
        Me.PrisLabel2.TabIndex = 46
        Me.PrisLabel2.Text = "Pris"
        '
        'PrisTextBox
        '
        Me.PrisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerEditBindingSource, "Pris", True))
        Me.PrisTextBox.Location = New System.Drawing.Point(509, 133)
        Me.PrisTextBox.Name = "PrisTextBox"
        Me.PrisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrisTextBox.TabIndex = 9
        '
        'MasterStartDato
        '
        Me.MasterStartDato.CustomFormat = "dddd d. MMMM yyyy"
        Me.MasterStartDato.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MasterStartDato.Location = New System.Drawing.Point(108, 15)
        Me.MasterStartDato.Name = "MasterStartDato"
        Me.MasterStartDato.ShowCheckBox = True
        Me.MasterStartDato.Size = New System.Drawing.Size(200, 20)
        Me.MasterStartDato.TabIndex = 0
        Me.MasterStartDato.Value = New Date(2019, 3, 7, 0, 0, 0, 0)
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.MasterSlutDato)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.MasterStartDato)
        Me.GroupBox4.Location = New System.Drawing.Point(393, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(314, 72)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Slutdato"
        '
        'MasterSlutDato
        '
        Me.MasterSlutDato.Checked = False
        Me.MasterSlutDato.CustomFormat = "dddd d. MMMM yyyy"
        Me.MasterSlutDato.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MasterSlutDato.Location = New System.Drawing.Point(108, 42)
        Me.MasterSlutDato.Name = "MasterSlutDato"
        Me.MasterSlutDato.ShowCheckBox = True
        Me.MasterSlutDato.Size = New System.Drawing.Size(200, 20)
        Me.MasterSlutDato.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Startdato"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KorePlanPassagerEditTableAdapter = Me.KorePlanPassagerEditTableAdapter
        Me.TableAdapterManager.KorePlanPassagerTableAdapter = Nothing
        Me.TableAdapterManager.KorePlanTableAdapter = Nothing
        Me.TableAdapterManager.LaastePassagererTableAdapter = Me.LaastePassagererTableAdapter
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsUgePlanTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormUgeplanEditpassager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormUgeplanEditpassager"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormUgeplanEditPassager"
        CType(Me.KorePlanPassagerEditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUgePlan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlannerPassagerer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoreUgerTekstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKoreUgerTekst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.LaastePassagererDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaastePassagererBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents DsUgePlan As calvaNex.dsUgePlan
    Friend WithEvents KorePlanPassagerEditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KorePlanPassagerEditTableAdapter As calvaNex.dsUgePlanTableAdapters.KorePlanPassagerEditTableAdapter
    Friend WithEvents AntalPassagererTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BemærkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BagageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonAntalPassagerer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKunde As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxKunde As System.Windows.Forms.ComboBox
    Friend WithEvents KunderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlannerPassagerer As calvaNex.PlannerPassagerer
    Friend WithEvents KunderTableAdapter As calvaNex.PlannerPassagererTableAdapters.KunderTableAdapter
    Friend WithEvents ComboBoxRekvirent As System.Windows.Forms.ComboBox
    Friend WithEvents DsRekvirent As calvaNex.dsRekvirent
    Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RekvirentTableAdapter As calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter
    Friend WithEvents ComboBoxKoreUger As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxReturKorsel As System.Windows.Forms.CheckBox
    Friend WithEvents DsKoreUgerTekst As calvaNex.dsKoreUgerTekst
    Friend WithEvents KoreUgerTekstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KoreUgerTekstTableAdapter As calvaNex.dsKoreUgerTekstTableAdapters.KoreUgerTekstTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LaastePassagererBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LaastePassagererTableAdapter As calvaNex.dsUgePlanTableAdapters.LaastePassagererTableAdapter
    Friend WithEvents LaastePassagererDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MasterStartDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As calvaNex.dsUgePlanTableAdapters.TableAdapterManager
    Friend WithEvents PrisLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MasterSlutDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents AnkomstTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AnkomstStedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AfgangTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AfgangstedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OverskrivDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangTidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfgangstedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstStedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnkomstTidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BemærkningDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BagageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RekvirentIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassagerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KoreTurIdentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KoreUgerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
