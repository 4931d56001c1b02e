<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPassagerNyUgeplan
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
        Dim AfgangTidLabel As System.Windows.Forms.Label
        Dim AnkomstTidLabel As System.Windows.Forms.Label
        Dim AfgangstedLabel As System.Windows.Forms.Label
        Dim AnkomstStedLabel As System.Windows.Forms.Label
        Dim BemærkningLabel As System.Windows.Forms.Label
        Dim BagageLabel As System.Windows.Forms.Label
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.PassagerEditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPassager = New calvaNex.dsPassager()
        Me.AfgangTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AnkomstTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AfgangstedTextBox = New System.Windows.Forms.TextBox()
        Me.AnkomstStedTextBox = New System.Windows.Forms.TextBox()
        Me.BemærkningTextBox = New System.Windows.Forms.TextBox()
        Me.LoUgedage = New calvaNex.loUgedage()
        Me.UgedagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UgedagTableAdapter = New calvaNex.loUgedageTableAdapters.UgedagTableAdapter()
        Me.KunderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKunde = New calvaNex.dsKunde()
        Me.KunderTableAdapter = New calvaNex.dsKundeTableAdapters.KunderTableAdapter()
        Me.BagageTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbU1 = New System.Windows.Forms.CheckBox()
        Me.cbU7 = New System.Windows.Forms.CheckBox()
        Me.cbU6 = New System.Windows.Forms.CheckBox()
        Me.cbU5 = New System.Windows.Forms.CheckBox()
        Me.cbU4 = New System.Windows.Forms.CheckBox()
        Me.cbU3 = New System.Windows.Forms.CheckBox()
        Me.cbU2 = New System.Windows.Forms.CheckBox()
        Me.cbReturKorsel = New System.Windows.Forms.CheckBox()
        Me.ComboBoxKoreuger = New System.Windows.Forms.ComboBox()
        Me.KoreUgerTekstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKoreUgerTekst = New calvaNex.dsKoreUgerTekst()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KoreUgerTekstTableAdapter = New calvaNex.dsKoreUgerTekstTableAdapters.KoreUgerTekstTableAdapter()
        Me.ComboBoxRekvirent = New System.Windows.Forms.ComboBox()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRekvirent = New calvaNex.dsRekvirent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RekvirentTableAdapter = New calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter()
        Me.PassagerEditTableAdapter = New calvaNex.dsPassagerTableAdapters.PassagerEditTableAdapter()
        Me.StartDato = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SlutDato = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBoxKunde = New System.Windows.Forms.GroupBox()
        Me.ComboBoxKunde = New System.Windows.Forms.ComboBox()
        Me.RadioButtonAntalPassagerer = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKunde = New System.Windows.Forms.RadioButton()
        Me.AntalPassagererTextBox = New System.Windows.Forms.TextBox()
        Me.LabelPris = New System.Windows.Forms.Label()
        Me.TextBoxPris = New System.Windows.Forms.TextBox()
        AfgangTidLabel = New System.Windows.Forms.Label()
        AnkomstTidLabel = New System.Windows.Forms.Label()
        AfgangstedLabel = New System.Windows.Forms.Label()
        AnkomstStedLabel = New System.Windows.Forms.Label()
        BemærkningLabel = New System.Windows.Forms.Label()
        BagageLabel = New System.Windows.Forms.Label()
        CType(Me.PassagerEditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPassager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoUgedage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UgedagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KoreUgerTekstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKoreUgerTekst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxKunde.SuspendLayout()
        Me.SuspendLayout()
        '
        'AfgangTidLabel
        '
        AfgangTidLabel.AutoSize = True
        AfgangTidLabel.Location = New System.Drawing.Point(12, 91)
        AfgangTidLabel.Name = "AfgangTidLabel"
        AfgangTidLabel.Size = New System.Drawing.Size(26, 13)
        AfgangTidLabel.TabIndex = 16
        AfgangTidLabel.Text = "Afg."
        '
        'AnkomstTidLabel
        '
        AnkomstTidLabel.AutoSize = True
        AnkomstTidLabel.Location = New System.Drawing.Point(730, 91)
        AnkomstTidLabel.Name = "AnkomstTidLabel"
        AnkomstTidLabel.Size = New System.Drawing.Size(29, 13)
        AnkomstTidLabel.TabIndex = 18
        AnkomstTidLabel.Text = "Ank."
        '
        'AfgangstedLabel
        '
        AfgangstedLabel.AutoSize = True
        AfgangstedLabel.Location = New System.Drawing.Point(151, 91)
        AfgangstedLabel.Name = "AfgangstedLabel"
        AfgangstedLabel.Size = New System.Drawing.Size(22, 13)
        AfgangstedLabel.TabIndex = 20
        AfgangstedLabel.Text = "Fra"
        '
        'AnkomstStedLabel
        '
        AnkomstStedLabel.AutoSize = True
        AnkomstStedLabel.Location = New System.Drawing.Point(450, 91)
        AnkomstStedLabel.Name = "AnkomstStedLabel"
        AnkomstStedLabel.Size = New System.Drawing.Size(18, 13)
        AnkomstStedLabel.TabIndex = 22
        AnkomstStedLabel.Text = "Til"
        '
        'BemærkningLabel
        '
        BemærkningLabel.AutoSize = True
        BemærkningLabel.Location = New System.Drawing.Point(251, 139)
        BemærkningLabel.Name = "BemærkningLabel"
        BemærkningLabel.Size = New System.Drawing.Size(131, 13)
        BemærkningLabel.TabIndex = 24
        BemærkningLabel.Text = "Bemærkning til chaufføren"
        '
        'BagageLabel
        '
        BagageLabel.AutoSize = True
        BagageLabel.Location = New System.Drawing.Point(12, 139)
        BagageLabel.Name = "BagageLabel"
        BagageLabel.Size = New System.Drawing.Size(44, 13)
        BagageLabel.TabIndex = 28
        BagageLabel.Text = "Bagage"
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(648, 374)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 14
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(729, 374)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 15
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'PassagerEditBindingSource
        '
        Me.PassagerEditBindingSource.DataMember = "PassagerEdit"
        Me.PassagerEditBindingSource.DataSource = Me.DsPassager
        '
        'DsPassager
        '
        Me.DsPassager.DataSetName = "dsPassager"
        Me.DsPassager.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AfgangTidMaskedTextBox
        '
        Me.AfgangTidMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "AfgangTid", True))
        Me.AfgangTidMaskedTextBox.Location = New System.Drawing.Point(83, 88)
        Me.AfgangTidMaskedTextBox.Mask = "00:00"
        Me.AfgangTidMaskedTextBox.Name = "AfgangTidMaskedTextBox"
        Me.AfgangTidMaskedTextBox.Size = New System.Drawing.Size(40, 20)
        Me.AfgangTidMaskedTextBox.TabIndex = 3
        '
        'AnkomstTidMaskedTextBox
        '
        Me.AnkomstTidMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "AnkomstTid", True))
        Me.AnkomstTidMaskedTextBox.Location = New System.Drawing.Point(765, 88)
        Me.AnkomstTidMaskedTextBox.Mask = "00:00"
        Me.AnkomstTidMaskedTextBox.Name = "AnkomstTidMaskedTextBox"
        Me.AnkomstTidMaskedTextBox.Size = New System.Drawing.Size(40, 20)
        Me.AnkomstTidMaskedTextBox.TabIndex = 6
        '
        'AfgangstedTextBox
        '
        Me.AfgangstedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "Afgangsted", True))
        Me.AfgangstedTextBox.Location = New System.Drawing.Point(188, 88)
        Me.AfgangstedTextBox.MaxLength = 50
        Me.AfgangstedTextBox.Name = "AfgangstedTextBox"
        Me.AfgangstedTextBox.Size = New System.Drawing.Size(250, 20)
        Me.AfgangstedTextBox.TabIndex = 4
        '
        'AnkomstStedTextBox
        '
        Me.AnkomstStedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "AnkomstSted", True))
        Me.AnkomstStedTextBox.Location = New System.Drawing.Point(474, 88)
        Me.AnkomstStedTextBox.MaxLength = 50
        Me.AnkomstStedTextBox.Name = "AnkomstStedTextBox"
        Me.AnkomstStedTextBox.Size = New System.Drawing.Size(250, 20)
        Me.AnkomstStedTextBox.TabIndex = 5
        '
        'BemærkningTextBox
        '
        Me.BemærkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "Bemærkning", True))
        Me.BemærkningTextBox.Location = New System.Drawing.Point(388, 136)
        Me.BemærkningTextBox.MaxLength = 256
        Me.BemærkningTextBox.Name = "BemærkningTextBox"
        Me.BemærkningTextBox.Size = New System.Drawing.Size(417, 20)
        Me.BemærkningTextBox.TabIndex = 8
        '
        'LoUgedage
        '
        Me.LoUgedage.DataSetName = "loUgedage"
        Me.LoUgedage.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UgedagBindingSource
        '
        Me.UgedagBindingSource.DataMember = "Ugedag"
        Me.UgedagBindingSource.DataSource = Me.LoUgedage
        '
        'UgedagTableAdapter
        '
        Me.UgedagTableAdapter.ClearBeforeFill = True
        '
        'KunderBindingSource
        '
        Me.KunderBindingSource.DataMember = "Kunder"
        Me.KunderBindingSource.DataSource = Me.DsKunde
        '
        'DsKunde
        '
        Me.DsKunde.DataSetName = "dsKunde"
        Me.DsKunde.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KunderTableAdapter
        '
        Me.KunderTableAdapter.ClearBeforeFill = True
        '
        'BagageTextBox
        '
        Me.BagageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "Bagage", True))
        Me.BagageTextBox.Location = New System.Drawing.Point(83, 136)
        Me.BagageTextBox.MaxLength = 24
        Me.BagageTextBox.Name = "BagageTextBox"
        Me.BagageTextBox.Size = New System.Drawing.Size(115, 20)
        Me.BagageTextBox.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbU1)
        Me.GroupBox1.Controls.Add(Me.cbU7)
        Me.GroupBox1.Controls.Add(Me.cbU6)
        Me.GroupBox1.Controls.Add(Me.cbU5)
        Me.GroupBox1.Controls.Add(Me.cbU4)
        Me.GroupBox1.Controls.Add(Me.cbU3)
        Me.GroupBox1.Controls.Add(Me.cbU2)
        Me.GroupBox1.Location = New System.Drawing.Point(81, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(113, 189)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ugedage"
        '
        'cbU1
        '
        Me.cbU1.AutoSize = True
        Me.cbU1.Location = New System.Drawing.Point(9, 157)
        Me.cbU1.Name = "cbU1"
        Me.cbU1.Size = New System.Drawing.Size(63, 17)
        Me.cbU1.TabIndex = 6
        Me.cbU1.Text = "Søndag"
        Me.cbU1.UseVisualStyleBackColor = True
        '
        'cbU7
        '
        Me.cbU7.AutoSize = True
        Me.cbU7.Location = New System.Drawing.Point(9, 134)
        Me.cbU7.Name = "cbU7"
        Me.cbU7.Size = New System.Drawing.Size(59, 17)
        Me.cbU7.TabIndex = 5
        Me.cbU7.Text = "Lørdag"
        Me.cbU7.UseVisualStyleBackColor = True
        '
        'cbU6
        '
        Me.cbU6.AutoSize = True
        Me.cbU6.Location = New System.Drawing.Point(9, 111)
        Me.cbU6.Name = "cbU6"
        Me.cbU6.Size = New System.Drawing.Size(59, 17)
        Me.cbU6.TabIndex = 4
        Me.cbU6.Text = "Fredag"
        Me.cbU6.UseVisualStyleBackColor = True
        '
        'cbU5
        '
        Me.cbU5.AutoSize = True
        Me.cbU5.Location = New System.Drawing.Point(9, 88)
        Me.cbU5.Name = "cbU5"
        Me.cbU5.Size = New System.Drawing.Size(65, 17)
        Me.cbU5.TabIndex = 3
        Me.cbU5.Text = "Torsdag"
        Me.cbU5.UseVisualStyleBackColor = True
        '
        'cbU4
        '
        Me.cbU4.AutoSize = True
        Me.cbU4.Location = New System.Drawing.Point(9, 65)
        Me.cbU4.Name = "cbU4"
        Me.cbU4.Size = New System.Drawing.Size(63, 17)
        Me.cbU4.TabIndex = 2
        Me.cbU4.Text = "Onsdag"
        Me.cbU4.UseVisualStyleBackColor = True
        '
        'cbU3
        '
        Me.cbU3.AutoSize = True
        Me.cbU3.Location = New System.Drawing.Point(9, 42)
        Me.cbU3.Name = "cbU3"
        Me.cbU3.Size = New System.Drawing.Size(61, 17)
        Me.cbU3.TabIndex = 1
        Me.cbU3.Text = "Tirsdag"
        Me.cbU3.UseVisualStyleBackColor = True
        '
        'cbU2
        '
        Me.cbU2.AutoSize = True
        Me.cbU2.Location = New System.Drawing.Point(9, 19)
        Me.cbU2.Name = "cbU2"
        Me.cbU2.Size = New System.Drawing.Size(65, 17)
        Me.cbU2.TabIndex = 0
        Me.cbU2.Text = "Mandag"
        Me.cbU2.UseVisualStyleBackColor = True
        '
        'cbReturKorsel
        '
        Me.cbReturKorsel.AutoSize = True
        Me.cbReturKorsel.Location = New System.Drawing.Point(254, 333)
        Me.cbReturKorsel.Name = "cbReturKorsel"
        Me.cbReturKorsel.Size = New System.Drawing.Size(98, 17)
        Me.cbReturKorsel.TabIndex = 13
        Me.cbReturKorsel.Text = "Dan returkørsel"
        Me.cbReturKorsel.UseVisualStyleBackColor = True
        '
        'ComboBoxKoreuger
        '
        Me.ComboBoxKoreuger.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxKoreuger.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxKoreuger.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PassagerEditBindingSource, "KoreUger", True))
        Me.ComboBoxKoreuger.DataSource = Me.KoreUgerTekstBindingSource
        Me.ComboBoxKoreuger.DisplayMember = "Tekst"
        Me.ComboBoxKoreuger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKoreuger.FormattingEnabled = True
        Me.ComboBoxKoreuger.Location = New System.Drawing.Point(310, 306)
        Me.ComboBoxKoreuger.Name = "ComboBoxKoreuger"
        Me.ComboBoxKoreuger.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxKoreuger.TabIndex = 12
        Me.ComboBoxKoreuger.ValueMember = "ID"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(251, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Uger"
        '
        'KoreUgerTekstTableAdapter
        '
        Me.KoreUgerTekstTableAdapter.ClearBeforeFill = True
        '
        'ComboBoxRekvirent
        '
        Me.ComboBoxRekvirent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxRekvirent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxRekvirent.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PassagerEditBindingSource, "RekvirentIdent", True))
        Me.ComboBoxRekvirent.DataSource = Me.RekvirentBindingSource
        Me.ComboBoxRekvirent.DisplayMember = "RekvirentNavn"
        Me.ComboBoxRekvirent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRekvirent.FormattingEnabled = True
        Me.ComboBoxRekvirent.Location = New System.Drawing.Point(310, 221)
        Me.ComboBoxRekvirent.MaxDropDownItems = 32
        Me.ComboBoxRekvirent.Name = "ComboBoxRekvirent"
        Me.ComboBoxRekvirent.Size = New System.Drawing.Size(243, 21)
        Me.ComboBoxRekvirent.TabIndex = 10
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(251, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Rekvirent"
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'PassagerEditTableAdapter
        '
        Me.PassagerEditTableAdapter.ClearBeforeFill = True
        '
        'StartDato
        '
        Me.StartDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDato.Location = New System.Drawing.Point(689, 17)
        Me.StartDato.Name = "StartDato"
        Me.StartDato.ShowCheckBox = True
        Me.StartDato.Size = New System.Drawing.Size(115, 20)
        Me.StartDato.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(633, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Startdato"
        '
        'SlutDato
        '
        Me.SlutDato.Checked = False
        Me.SlutDato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SlutDato.Location = New System.Drawing.Point(690, 43)
        Me.SlutDato.Name = "SlutDato"
        Me.SlutDato.ShowCheckBox = True
        Me.SlutDato.Size = New System.Drawing.Size(115, 20)
        Me.SlutDato.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(633, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Slutdato"
        '
        'GroupBoxKunde
        '
        Me.GroupBoxKunde.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxKunde.Controls.Add(Me.ComboBoxKunde)
        Me.GroupBoxKunde.Controls.Add(Me.RadioButtonAntalPassagerer)
        Me.GroupBoxKunde.Controls.Add(Me.RadioButtonKunde)
        Me.GroupBoxKunde.Controls.Add(Me.AntalPassagererTextBox)
        Me.GroupBoxKunde.Location = New System.Drawing.Point(12, 6)
        Me.GroupBoxKunde.Name = "GroupBoxKunde"
        Me.GroupBoxKunde.Size = New System.Drawing.Size(372, 72)
        Me.GroupBoxKunde.TabIndex = 0
        Me.GroupBoxKunde.TabStop = False
        '
        'ComboBoxKunde
        '
        Me.ComboBoxKunde.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxKunde.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxKunde.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxKunde.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PassagerEditBindingSource, "KundeIdent", True))
        Me.ComboBoxKunde.DataSource = Me.KunderBindingSource
        Me.ComboBoxKunde.DisplayMember = "KundeNavn"
        Me.ComboBoxKunde.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxKunde.FormattingEnabled = True
        Me.ComboBoxKunde.Location = New System.Drawing.Point(116, 18)
        Me.ComboBoxKunde.MaxDropDownItems = 32
        Me.ComboBoxKunde.Name = "ComboBoxKunde"
        Me.ComboBoxKunde.Size = New System.Drawing.Size(243, 21)
        Me.ComboBoxKunde.TabIndex = 1
        Me.ComboBoxKunde.ValueMember = "KundeID"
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
        'AntalPassagererTextBox
        '
        Me.AntalPassagererTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "AntalPassagerer", True))
        Me.AntalPassagererTextBox.Location = New System.Drawing.Point(116, 45)
        Me.AntalPassagererTextBox.Name = "AntalPassagererTextBox"
        Me.AntalPassagererTextBox.Size = New System.Drawing.Size(30, 20)
        Me.AntalPassagererTextBox.TabIndex = 3
        '
        'LabelPris
        '
        Me.LabelPris.AutoSize = True
        Me.LabelPris.Location = New System.Drawing.Point(251, 251)
        Me.LabelPris.Name = "LabelPris"
        Me.LabelPris.Size = New System.Drawing.Size(24, 13)
        Me.LabelPris.TabIndex = 41
        Me.LabelPris.Text = "Pris"
        Me.LabelPris.Visible = False
        '
        'TextBoxPris
        '
        Me.TextBoxPris.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassagerEditBindingSource, "Pris", True))
        Me.TextBoxPris.Location = New System.Drawing.Point(310, 248)
        Me.TextBoxPris.Name = "TextBoxPris"
        Me.TextBoxPris.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxPris.TabIndex = 11
        Me.TextBoxPris.Text = "0,00"
        Me.TextBoxPris.Visible = False
        '
        'FormPassagerNyUgeplan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 409)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBoxPris)
        Me.Controls.Add(Me.LabelPris)
        Me.Controls.Add(Me.GroupBoxKunde)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SlutDato)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StartDato)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxRekvirent)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxKoreuger)
        Me.Controls.Add(Me.cbReturKorsel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(BagageLabel)
        Me.Controls.Add(Me.BagageTextBox)
        Me.Controls.Add(BemærkningLabel)
        Me.Controls.Add(Me.BemærkningTextBox)
        Me.Controls.Add(AnkomstStedLabel)
        Me.Controls.Add(Me.AnkomstStedTextBox)
        Me.Controls.Add(AfgangstedLabel)
        Me.Controls.Add(Me.AfgangstedTextBox)
        Me.Controls.Add(AnkomstTidLabel)
        Me.Controls.Add(Me.AnkomstTidMaskedTextBox)
        Me.Controls.Add(AfgangTidLabel)
        Me.Controls.Add(Me.AfgangTidMaskedTextBox)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormPassagerNyUgeplan"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormPassagerEdit"
        CType(Me.PassagerEditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPassager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoUgedage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UgedagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKunde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KoreUgerTekstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKoreUgerTekst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxKunde.ResumeLayout(False)
        Me.GroupBoxKunde.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents PassagerEditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfgangTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AnkomstTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AfgangstedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnkomstStedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BemærkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoUgedage As calvaNex.loUgedage
    Friend WithEvents UgedagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UgedagTableAdapter As calvaNex.loUgedageTableAdapters.UgedagTableAdapter
    Friend WithEvents DsKunde As calvaNex.dsKunde
    Friend WithEvents KunderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KunderTableAdapter As calvaNex.dsKundeTableAdapters.KunderTableAdapter
    Friend WithEvents BagageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbU1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbU7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbU6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbU5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbU4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbU3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbU2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbReturKorsel As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxKoreuger As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsKoreUgerTekst As calvaNex.dsKoreUgerTekst
    Friend WithEvents KoreUgerTekstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KoreUgerTekstTableAdapter As calvaNex.dsKoreUgerTekstTableAdapters.KoreUgerTekstTableAdapter
    Friend WithEvents ComboBoxRekvirent As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsRekvirent As calvaNex.dsRekvirent
    Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RekvirentTableAdapter As calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter
    Friend WithEvents DsPassager As calvaNex.dsPassager
    Friend WithEvents PassagerEditTableAdapter As calvaNex.dsPassagerTableAdapters.PassagerEditTableAdapter
    Friend WithEvents StartDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SlutDato As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxKunde As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxKunde As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonAntalPassagerer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKunde As System.Windows.Forms.RadioButton
    Friend WithEvents AntalPassagererTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelPris As System.Windows.Forms.Label
    Friend WithEvents TextBoxPris As System.Windows.Forms.TextBox
End Class
