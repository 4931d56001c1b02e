<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRekvirentEdit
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
        Me.components = New System.ComponentModel.Container
        Dim RekvirentNavnLabel As System.Windows.Forms.Label
        Dim RekvirentAdresse1Label As System.Windows.Forms.Label
        Dim RekvirentAdresse2Label As System.Windows.Forms.Label
        Dim RekvirentAdresse3Label As System.Windows.Forms.Label
        Dim RekvirentTelefon1Label As System.Windows.Forms.Label
        Dim RekvirentTelefon2Label As System.Windows.Forms.Label
        Dim RekvirentMailLabel As System.Windows.Forms.Label
        Dim EANNummerLabel As System.Windows.Forms.Label
        Dim SagsBehandlerLabel As System.Windows.Forms.Label
        Dim RekvirentPostNrLabel As System.Windows.Forms.Label
        Dim SamkorselKodeLabel As System.Windows.Forms.Label
        Me.DsRekvirent = New calvaNex.dsRekvirent
        Me.RekvirentNavnTextBox = New System.Windows.Forms.TextBox
        Me.RekvirentEditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RekvirentAdresse1TextBox = New System.Windows.Forms.TextBox
        Me.RekvirentAdresse2TextBox = New System.Windows.Forms.TextBox
        Me.RekvirentAdresse3TextBox = New System.Windows.Forms.TextBox
        Me.RekvirentTelefon1TextBox = New System.Windows.Forms.TextBox
        Me.RekvirentTelefon2TextBox = New System.Windows.Forms.TextBox
        Me.RekvirentMailTextBox = New System.Windows.Forms.TextBox
        Me.EANNummerTextBox = New System.Windows.Forms.TextBox
        Me.SagsBehandlerTextBox = New System.Windows.Forms.TextBox
        Me.RekvirentPostNrComboBox = New System.Windows.Forms.ComboBox
        Me.PostNrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPostNummer = New calvaNex.dsPostNummer
        Me.PostNrTableAdapter = New calvaNex.dsPostNummerTableAdapters.PostNrTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButtonSortKommuneAlderOpdeling = New System.Windows.Forms.RadioButton
        Me.RadioButtonSortKommuneAlder = New System.Windows.Forms.RadioButton
        Me.RadioButtonSortKommune = New System.Windows.Forms.RadioButton
        Me.RadioButtonSortIngen = New System.Windows.Forms.RadioButton
        Me.ButtonGem = New System.Windows.Forms.Button
        Me.ButtonFortryd = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PriskodeComboBox = New System.Windows.Forms.ComboBox
        Me.PrisKodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SatsTypeComboBox = New System.Windows.Forms.ComboBox
        Me.SatsTyperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SamkorselKodeTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.FakturaBilagCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.AfregningLaastCheckBox = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbTimeType = New System.Windows.Forms.ComboBox
        Me.ChTimeAfregningTyperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRekvirent1 = New calvaNex.dsRekvirent
        Me.cbKmGruppe = New System.Windows.Forms.ComboBox
        Me.ChAfregningGruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbAfregningsForm = New System.Windows.Forms.ComboBox
        Me.ChAfregningTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RekvirentEditTableAdapter = New calvaNex.dsRekvirentTableAdapters.RekvirentEditTableAdapter
        Me.SatsTyperTableAdapter = New calvaNex.dsRekvirentTableAdapters.SatsTyperTableAdapter
        Me.PrisKodeTableAdapter = New calvaNex.dsRekvirentTableAdapters.PrisKodeTableAdapter
        Me.TableAdapterManager = New calvaNex.dsRekvirentTableAdapters.TableAdapterManager
        Me.ChAfregningTypeTableAdapter = New calvaNex.dsRekvirentTableAdapters.chAfregningTypeTableAdapter
        Me.ChAfregningGruppeTableAdapter = New calvaNex.dsRekvirentTableAdapters.chAfregningGruppeTableAdapter
        Me.ChTimeAfregningTyperTableAdapter = New calvaNex.dsRekvirentTableAdapters.chTimeAfregningTyperTableAdapter
        RekvirentNavnLabel = New System.Windows.Forms.Label
        RekvirentAdresse1Label = New System.Windows.Forms.Label
        RekvirentAdresse2Label = New System.Windows.Forms.Label
        RekvirentAdresse3Label = New System.Windows.Forms.Label
        RekvirentTelefon1Label = New System.Windows.Forms.Label
        RekvirentTelefon2Label = New System.Windows.Forms.Label
        RekvirentMailLabel = New System.Windows.Forms.Label
        EANNummerLabel = New System.Windows.Forms.Label
        SagsBehandlerLabel = New System.Windows.Forms.Label
        RekvirentPostNrLabel = New System.Windows.Forms.Label
        SamkorselKodeLabel = New System.Windows.Forms.Label
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentEditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostNrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPostNummer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PrisKodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatsTyperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ChTimeAfregningTyperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRekvirent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChAfregningGruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChAfregningTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RekvirentNavnLabel
        '
        RekvirentNavnLabel.AutoSize = True
        RekvirentNavnLabel.Location = New System.Drawing.Point(22, 15)
        RekvirentNavnLabel.Name = "RekvirentNavnLabel"
        RekvirentNavnLabel.Size = New System.Drawing.Size(67, 13)
        RekvirentNavnLabel.TabIndex = 4
        RekvirentNavnLabel.Text = "Rekvirent ID"
        '
        'RekvirentAdresse1Label
        '
        RekvirentAdresse1Label.AutoSize = True
        RekvirentAdresse1Label.Location = New System.Drawing.Point(22, 57)
        RekvirentAdresse1Label.Name = "RekvirentAdresse1Label"
        RekvirentAdresse1Label.Size = New System.Drawing.Size(33, 13)
        RekvirentAdresse1Label.TabIndex = 6
        RekvirentAdresse1Label.Text = "Navn"
        '
        'RekvirentAdresse2Label
        '
        RekvirentAdresse2Label.AutoSize = True
        RekvirentAdresse2Label.Location = New System.Drawing.Point(22, 83)
        RekvirentAdresse2Label.Name = "RekvirentAdresse2Label"
        RekvirentAdresse2Label.Size = New System.Drawing.Size(54, 13)
        RekvirentAdresse2Label.TabIndex = 8
        RekvirentAdresse2Label.Text = "Adresse 1"
        '
        'RekvirentAdresse3Label
        '
        RekvirentAdresse3Label.AutoSize = True
        RekvirentAdresse3Label.Location = New System.Drawing.Point(22, 109)
        RekvirentAdresse3Label.Name = "RekvirentAdresse3Label"
        RekvirentAdresse3Label.Size = New System.Drawing.Size(54, 13)
        RekvirentAdresse3Label.TabIndex = 10
        RekvirentAdresse3Label.Text = "Adresse 2"
        '
        'RekvirentTelefon1Label
        '
        RekvirentTelefon1Label.AutoSize = True
        RekvirentTelefon1Label.Location = New System.Drawing.Point(22, 164)
        RekvirentTelefon1Label.Name = "RekvirentTelefon1Label"
        RekvirentTelefon1Label.Size = New System.Drawing.Size(49, 13)
        RekvirentTelefon1Label.TabIndex = 14
        RekvirentTelefon1Label.Text = "Telefon1"
        '
        'RekvirentTelefon2Label
        '
        RekvirentTelefon2Label.AutoSize = True
        RekvirentTelefon2Label.Location = New System.Drawing.Point(22, 190)
        RekvirentTelefon2Label.Name = "RekvirentTelefon2Label"
        RekvirentTelefon2Label.Size = New System.Drawing.Size(49, 13)
        RekvirentTelefon2Label.TabIndex = 16
        RekvirentTelefon2Label.Text = "Telefon2"
        '
        'RekvirentMailLabel
        '
        RekvirentMailLabel.AutoSize = True
        RekvirentMailLabel.Location = New System.Drawing.Point(406, 57)
        RekvirentMailLabel.Name = "RekvirentMailLabel"
        RekvirentMailLabel.Size = New System.Drawing.Size(26, 13)
        RekvirentMailLabel.TabIndex = 18
        RekvirentMailLabel.Text = "Mail"
        '
        'EANNummerLabel
        '
        EANNummerLabel.AutoSize = True
        EANNummerLabel.Location = New System.Drawing.Point(406, 83)
        EANNummerLabel.Name = "EANNummerLabel"
        EANNummerLabel.Size = New System.Drawing.Size(71, 13)
        EANNummerLabel.TabIndex = 20
        EANNummerLabel.Text = "EAN Nummer"
        '
        'SagsBehandlerLabel
        '
        SagsBehandlerLabel.AutoSize = True
        SagsBehandlerLabel.Location = New System.Drawing.Point(406, 109)
        SagsBehandlerLabel.Name = "SagsBehandlerLabel"
        SagsBehandlerLabel.Size = New System.Drawing.Size(78, 13)
        SagsBehandlerLabel.TabIndex = 22
        SagsBehandlerLabel.Text = "Sagsbehandler"
        '
        'RekvirentPostNrLabel
        '
        RekvirentPostNrLabel.AutoSize = True
        RekvirentPostNrLabel.Location = New System.Drawing.Point(22, 135)
        RekvirentPostNrLabel.Name = "RekvirentPostNrLabel"
        RekvirentPostNrLabel.Size = New System.Drawing.Size(65, 13)
        RekvirentPostNrLabel.TabIndex = 25
        RekvirentPostNrLabel.Text = "Postnummer"
        '
        'SamkorselKodeLabel
        '
        SamkorselKodeLabel.AutoSize = True
        SamkorselKodeLabel.Location = New System.Drawing.Point(406, 164)
        SamkorselKodeLabel.Name = "SamkorselKodeLabel"
        SamkorselKodeLabel.Size = New System.Drawing.Size(80, 13)
        SamkorselKodeLabel.TabIndex = 33
        SamkorselKodeLabel.Text = "Samkørselkode"
        '
        'DsRekvirent
        '
        Me.DsRekvirent.DataSetName = "dsRekvirent"
        Me.DsRekvirent.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RekvirentNavnTextBox
        '
        Me.RekvirentNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentNavn", True))
        Me.RekvirentNavnTextBox.Location = New System.Drawing.Point(131, 12)
        Me.RekvirentNavnTextBox.MaxLength = 50
        Me.RekvirentNavnTextBox.Name = "RekvirentNavnTextBox"
        Me.RekvirentNavnTextBox.Size = New System.Drawing.Size(230, 20)
        Me.RekvirentNavnTextBox.TabIndex = 0
        '
        'RekvirentEditBindingSource
        '
        Me.RekvirentEditBindingSource.DataMember = "RekvirentEdit"
        Me.RekvirentEditBindingSource.DataSource = Me.DsRekvirent
        '
        'RekvirentAdresse1TextBox
        '
        Me.RekvirentAdresse1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentAdresse1", True))
        Me.RekvirentAdresse1TextBox.Location = New System.Drawing.Point(131, 54)
        Me.RekvirentAdresse1TextBox.MaxLength = 50
        Me.RekvirentAdresse1TextBox.Name = "RekvirentAdresse1TextBox"
        Me.RekvirentAdresse1TextBox.Size = New System.Drawing.Size(230, 20)
        Me.RekvirentAdresse1TextBox.TabIndex = 1
        '
        'RekvirentAdresse2TextBox
        '
        Me.RekvirentAdresse2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentAdresse2", True))
        Me.RekvirentAdresse2TextBox.Location = New System.Drawing.Point(131, 80)
        Me.RekvirentAdresse2TextBox.MaxLength = 50
        Me.RekvirentAdresse2TextBox.Name = "RekvirentAdresse2TextBox"
        Me.RekvirentAdresse2TextBox.Size = New System.Drawing.Size(230, 20)
        Me.RekvirentAdresse2TextBox.TabIndex = 2
        '
        'RekvirentAdresse3TextBox
        '
        Me.RekvirentAdresse3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentAdresse3", True))
        Me.RekvirentAdresse3TextBox.Location = New System.Drawing.Point(131, 106)
        Me.RekvirentAdresse3TextBox.MaxLength = 50
        Me.RekvirentAdresse3TextBox.Name = "RekvirentAdresse3TextBox"
        Me.RekvirentAdresse3TextBox.Size = New System.Drawing.Size(230, 20)
        Me.RekvirentAdresse3TextBox.TabIndex = 3
        '
        'RekvirentTelefon1TextBox
        '
        Me.RekvirentTelefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentTelefon1", True))
        Me.RekvirentTelefon1TextBox.Location = New System.Drawing.Point(131, 161)
        Me.RekvirentTelefon1TextBox.MaxLength = 11
        Me.RekvirentTelefon1TextBox.Name = "RekvirentTelefon1TextBox"
        Me.RekvirentTelefon1TextBox.Size = New System.Drawing.Size(101, 20)
        Me.RekvirentTelefon1TextBox.TabIndex = 5
        '
        'RekvirentTelefon2TextBox
        '
        Me.RekvirentTelefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentTelefon2", True))
        Me.RekvirentTelefon2TextBox.Location = New System.Drawing.Point(131, 187)
        Me.RekvirentTelefon2TextBox.MaxLength = 11
        Me.RekvirentTelefon2TextBox.Name = "RekvirentTelefon2TextBox"
        Me.RekvirentTelefon2TextBox.Size = New System.Drawing.Size(101, 20)
        Me.RekvirentTelefon2TextBox.TabIndex = 6
        '
        'RekvirentMailTextBox
        '
        Me.RekvirentMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentMail", True))
        Me.RekvirentMailTextBox.Location = New System.Drawing.Point(515, 54)
        Me.RekvirentMailTextBox.MaxLength = 50
        Me.RekvirentMailTextBox.Name = "RekvirentMailTextBox"
        Me.RekvirentMailTextBox.Size = New System.Drawing.Size(208, 20)
        Me.RekvirentMailTextBox.TabIndex = 7
        '
        'EANNummerTextBox
        '
        Me.EANNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "EANNummer", True))
        Me.EANNummerTextBox.Location = New System.Drawing.Point(515, 80)
        Me.EANNummerTextBox.MaxLength = 13
        Me.EANNummerTextBox.Name = "EANNummerTextBox"
        Me.EANNummerTextBox.Size = New System.Drawing.Size(208, 20)
        Me.EANNummerTextBox.TabIndex = 8
        '
        'SagsBehandlerTextBox
        '
        Me.SagsBehandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "SagsBehandler", True))
        Me.SagsBehandlerTextBox.Location = New System.Drawing.Point(515, 106)
        Me.SagsBehandlerTextBox.MaxLength = 50
        Me.SagsBehandlerTextBox.Name = "SagsBehandlerTextBox"
        Me.SagsBehandlerTextBox.Size = New System.Drawing.Size(208, 20)
        Me.SagsBehandlerTextBox.TabIndex = 9
        '
        'RekvirentPostNrComboBox
        '
        Me.RekvirentPostNrComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.RekvirentPostNrComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RekvirentPostNrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "RekvirentPostNr", True))
        Me.RekvirentPostNrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RekvirentEditBindingSource, "RekvirentPostNr", True))
        Me.RekvirentPostNrComboBox.DataSource = Me.PostNrBindingSource
        Me.RekvirentPostNrComboBox.DisplayMember = "PostNr"
        Me.RekvirentPostNrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RekvirentPostNrComboBox.FormattingEnabled = True
        Me.RekvirentPostNrComboBox.Location = New System.Drawing.Point(131, 132)
        Me.RekvirentPostNrComboBox.Name = "RekvirentPostNrComboBox"
        Me.RekvirentPostNrComboBox.Size = New System.Drawing.Size(76, 21)
        Me.RekvirentPostNrComboBox.TabIndex = 4
        Me.RekvirentPostNrComboBox.ValueMember = "PostNr"
        '
        'PostNrBindingSource
        '
        Me.PostNrBindingSource.DataMember = "PostNr"
        Me.PostNrBindingSource.DataSource = Me.DsPostNummer
        '
        'DsPostNummer
        '
        Me.DsPostNummer.DataSetName = "dsPostNummer"
        Me.DsPostNummer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PostNrTableAdapter
        '
        Me.PostNrTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonSortKommuneAlderOpdeling)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSortKommuneAlder)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSortKommune)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSortIngen)
        Me.GroupBox1.Location = New System.Drawing.Point(554, 197)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(96, 20)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bilagsortering"
        Me.GroupBox1.Visible = False
        '
        'RadioButtonSortKommuneAlderOpdeling
        '
        Me.RadioButtonSortKommuneAlderOpdeling.AutoSize = True
        Me.RadioButtonSortKommuneAlderOpdeling.Location = New System.Drawing.Point(6, 88)
        Me.RadioButtonSortKommuneAlderOpdeling.Name = "RadioButtonSortKommuneAlderOpdeling"
        Me.RadioButtonSortKommuneAlderOpdeling.Size = New System.Drawing.Size(159, 17)
        Me.RadioButtonSortKommuneAlderOpdeling.TabIndex = 3
        Me.RadioButtonSortKommuneAlderOpdeling.TabStop = True
        Me.RadioButtonSortKommuneAlderOpdeling.Text = "Kommune, alder og opdeling"
        Me.RadioButtonSortKommuneAlderOpdeling.UseVisualStyleBackColor = True
        '
        'RadioButtonSortKommuneAlder
        '
        Me.RadioButtonSortKommuneAlder.AutoSize = True
        Me.RadioButtonSortKommuneAlder.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonSortKommuneAlder.Name = "RadioButtonSortKommuneAlder"
        Me.RadioButtonSortKommuneAlder.Size = New System.Drawing.Size(113, 17)
        Me.RadioButtonSortKommuneAlder.TabIndex = 2
        Me.RadioButtonSortKommuneAlder.TabStop = True
        Me.RadioButtonSortKommuneAlder.Text = "Kommune og alder"
        Me.RadioButtonSortKommuneAlder.UseVisualStyleBackColor = True
        '
        'RadioButtonSortKommune
        '
        Me.RadioButtonSortKommune.AutoSize = True
        Me.RadioButtonSortKommune.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonSortKommune.Name = "RadioButtonSortKommune"
        Me.RadioButtonSortKommune.Size = New System.Drawing.Size(72, 17)
        Me.RadioButtonSortKommune.TabIndex = 1
        Me.RadioButtonSortKommune.TabStop = True
        Me.RadioButtonSortKommune.Text = "Kommune"
        Me.RadioButtonSortKommune.UseVisualStyleBackColor = True
        '
        'RadioButtonSortIngen
        '
        Me.RadioButtonSortIngen.AutoSize = True
        Me.RadioButtonSortIngen.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonSortIngen.Name = "RadioButtonSortIngen"
        Me.RadioButtonSortIngen.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonSortIngen.TabIndex = 0
        Me.RadioButtonSortIngen.TabStop = True
        Me.RadioButtonSortIngen.Text = "Ingen"
        Me.RadioButtonSortIngen.UseVisualStyleBackColor = True
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(567, 300)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 14
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(648, 300)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 15
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Priskode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Sats"
        '
        'PriskodeComboBox
        '
        Me.PriskodeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PriskodeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PriskodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RekvirentEditBindingSource, "Priskode", True))
        Me.PriskodeComboBox.DataSource = Me.PrisKodeBindingSource
        Me.PriskodeComboBox.DisplayMember = "PrisKode"
        Me.PriskodeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriskodeComboBox.FormattingEnabled = True
        Me.PriskodeComboBox.Location = New System.Drawing.Point(106, 46)
        Me.PriskodeComboBox.Name = "PriskodeComboBox"
        Me.PriskodeComboBox.Size = New System.Drawing.Size(224, 21)
        Me.PriskodeComboBox.TabIndex = 10
        Me.PriskodeComboBox.ValueMember = "PrisKodeID"
        '
        'PrisKodeBindingSource
        '
        Me.PrisKodeBindingSource.DataMember = "PrisKode"
        Me.PrisKodeBindingSource.DataSource = Me.DsRekvirent
        '
        'SatsTypeComboBox
        '
        Me.SatsTypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.SatsTypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.SatsTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RekvirentEditBindingSource, "SatsType", True))
        Me.SatsTypeComboBox.DataSource = Me.SatsTyperBindingSource
        Me.SatsTypeComboBox.DisplayMember = "Satstype"
        Me.SatsTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SatsTypeComboBox.FormattingEnabled = True
        Me.SatsTypeComboBox.Location = New System.Drawing.Point(106, 73)
        Me.SatsTypeComboBox.Name = "SatsTypeComboBox"
        Me.SatsTypeComboBox.Size = New System.Drawing.Size(224, 21)
        Me.SatsTypeComboBox.TabIndex = 11
        Me.SatsTypeComboBox.ValueMember = "SatsTypeID"
        '
        'SatsTyperBindingSource
        '
        Me.SatsTyperBindingSource.DataMember = "SatsTyper"
        Me.SatsTyperBindingSource.DataSource = Me.DsRekvirent
        '
        'SamkorselKodeTextBox
        '
        Me.SamkorselKodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RekvirentEditBindingSource, "SamkorselKode", True))
        Me.SamkorselKodeTextBox.Location = New System.Drawing.Point(515, 161)
        Me.SamkorselKodeTextBox.MaxLength = 3
        Me.SamkorselKodeTextBox.Name = "SamkorselKodeTextBox"
        Me.SamkorselKodeTextBox.Size = New System.Drawing.Size(39, 20)
        Me.SamkorselKodeTextBox.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.FakturaBilagCheckBox)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.PriskodeComboBox)
        Me.GroupBox2.Controls.Add(Me.SatsTypeComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 213)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(350, 110)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fakturabilag"
        '
        'FakturaBilagCheckBox
        '
        Me.FakturaBilagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.RekvirentEditBindingSource, "FakturaBilag", True))
        Me.FakturaBilagCheckBox.Enabled = False
        Me.FakturaBilagCheckBox.Location = New System.Drawing.Point(106, 16)
        Me.FakturaBilagCheckBox.Name = "FakturaBilagCheckBox"
        Me.FakturaBilagCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.FakturaBilagCheckBox.TabIndex = 32
        Me.FakturaBilagCheckBox.Text = "Dan fakturabilag"
        Me.FakturaBilagCheckBox.UseVisualStyleBackColor = True
        Me.FakturaBilagCheckBox.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.AfregningLaastCheckBox)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cbTimeType)
        Me.GroupBox3.Controls.Add(Me.cbKmGruppe)
        Me.GroupBox3.Controls.Add(Me.cbAfregningsForm)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(419, 190)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(108, 27)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Chaufførafregning"
        Me.GroupBox3.Visible = False
        '
        'AfregningLaastCheckBox
        '
        Me.AfregningLaastCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.RekvirentEditBindingSource, "AfregningLaast", True))
        Me.AfregningLaastCheckBox.Location = New System.Drawing.Point(106, 100)
        Me.AfregningLaastCheckBox.Name = "AfregningLaastCheckBox"
        Me.AfregningLaastCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.AfregningLaastCheckBox.TabIndex = 7
        Me.AfregningLaastCheckBox.Text = "Afregning låst"
        Me.AfregningLaastCheckBox.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Time type"
        '
        'cbTimeType
        '
        Me.cbTimeType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbTimeType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbTimeType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RekvirentEditBindingSource, "chTimeAfregningType", True))
        Me.cbTimeType.DataSource = Me.ChTimeAfregningTyperBindingSource
        Me.cbTimeType.DisplayMember = "chAndetType"
        Me.cbTimeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTimeType.FormattingEnabled = True
        Me.cbTimeType.Location = New System.Drawing.Point(106, 73)
        Me.cbTimeType.Name = "cbTimeType"
        Me.cbTimeType.Size = New System.Drawing.Size(202, 21)
        Me.cbTimeType.TabIndex = 4
        Me.cbTimeType.ValueMember = "chAndetTypeID"
        '
        'ChTimeAfregningTyperBindingSource
        '
        Me.ChTimeAfregningTyperBindingSource.DataMember = "chTimeAfregningTyper"
        Me.ChTimeAfregningTyperBindingSource.DataSource = Me.DsRekvirent1
        '
        'DsRekvirent1
        '
        Me.DsRekvirent1.DataSetName = "dsRekvirent"
        Me.DsRekvirent1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbKmGruppe
        '
        Me.cbKmGruppe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbKmGruppe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbKmGruppe.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RekvirentEditBindingSource, "chKorselAfregningNiveau", True))
        Me.cbKmGruppe.DataSource = Me.ChAfregningGruppeBindingSource
        Me.cbKmGruppe.DisplayMember = "chAfregningGruppe"
        Me.cbKmGruppe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbKmGruppe.FormattingEnabled = True
        Me.cbKmGruppe.Location = New System.Drawing.Point(106, 46)
        Me.cbKmGruppe.Name = "cbKmGruppe"
        Me.cbKmGruppe.Size = New System.Drawing.Size(202, 21)
        Me.cbKmGruppe.TabIndex = 3
        Me.cbKmGruppe.ValueMember = "chAfregningGruppeID"
        '
        'ChAfregningGruppeBindingSource
        '
        Me.ChAfregningGruppeBindingSource.DataMember = "chAfregningGruppe"
        Me.ChAfregningGruppeBindingSource.DataSource = Me.DsRekvirent
        '
        'cbAfregningsForm
        '
        Me.cbAfregningsForm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbAfregningsForm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAfregningsForm.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.RekvirentEditBindingSource, "chAfregningType", True))
        Me.cbAfregningsForm.DataSource = Me.ChAfregningTypeBindingSource
        Me.cbAfregningsForm.DisplayMember = "chAfregningType"
        Me.cbAfregningsForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAfregningsForm.FormattingEnabled = True
        Me.cbAfregningsForm.Location = New System.Drawing.Point(106, 19)
        Me.cbAfregningsForm.Name = "cbAfregningsForm"
        Me.cbAfregningsForm.Size = New System.Drawing.Size(202, 21)
        Me.cbAfregningsForm.TabIndex = 2
        Me.cbAfregningsForm.ValueMember = "chAfregningTypeID"
        '
        'ChAfregningTypeBindingSource
        '
        Me.ChAfregningTypeBindingSource.DataMember = "chAfregningType"
        Me.ChAfregningTypeBindingSource.DataSource = Me.DsRekvirent
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Km  Gruppe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Afregningsform"
        '
        'RekvirentEditTableAdapter
        '
        Me.RekvirentEditTableAdapter.ClearBeforeFill = True
        '
        'SatsTyperTableAdapter
        '
        Me.SatsTyperTableAdapter.ClearBeforeFill = True
        '
        'PrisKodeTableAdapter
        '
        Me.PrisKodeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.RekvirentEditTableAdapter = Me.RekvirentEditTableAdapter
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsRekvirentTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ChAfregningTypeTableAdapter
        '
        Me.ChAfregningTypeTableAdapter.ClearBeforeFill = True
        '
        'ChAfregningGruppeTableAdapter
        '
        Me.ChAfregningGruppeTableAdapter.ClearBeforeFill = True
        '
        'ChTimeAfregningTyperTableAdapter
        '
        Me.ChTimeAfregningTyperTableAdapter.ClearBeforeFill = True
        '
        'FormRekvirentEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 335)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(SamkorselKodeLabel)
        Me.Controls.Add(Me.SamkorselKodeTextBox)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(RekvirentPostNrLabel)
        Me.Controls.Add(Me.RekvirentPostNrComboBox)
        Me.Controls.Add(RekvirentNavnLabel)
        Me.Controls.Add(Me.RekvirentNavnTextBox)
        Me.Controls.Add(RekvirentAdresse1Label)
        Me.Controls.Add(Me.RekvirentAdresse1TextBox)
        Me.Controls.Add(RekvirentAdresse2Label)
        Me.Controls.Add(Me.RekvirentAdresse2TextBox)
        Me.Controls.Add(RekvirentAdresse3Label)
        Me.Controls.Add(Me.RekvirentAdresse3TextBox)
        Me.Controls.Add(RekvirentTelefon1Label)
        Me.Controls.Add(Me.RekvirentTelefon1TextBox)
        Me.Controls.Add(RekvirentTelefon2Label)
        Me.Controls.Add(Me.RekvirentTelefon2TextBox)
        Me.Controls.Add(RekvirentMailLabel)
        Me.Controls.Add(Me.RekvirentMailTextBox)
        Me.Controls.Add(EANNummerLabel)
        Me.Controls.Add(Me.EANNummerTextBox)
        Me.Controls.Add(SagsBehandlerLabel)
        Me.Controls.Add(Me.SagsBehandlerTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormRekvirentEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormRekvirentEdit"
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentEditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostNrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPostNummer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PrisKodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatsTyperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ChTimeAfregningTyperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRekvirent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChAfregningGruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChAfregningTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsRekvirent As calvaNex.dsRekvirent
    Friend WithEvents RekvirentEditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RekvirentEditTableAdapter As calvaNex.dsRekvirentTableAdapters.RekvirentEditTableAdapter
    Friend WithEvents RekvirentNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentAdresse1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentAdresse2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentAdresse3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentTelefon1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentTelefon2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EANNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SagsBehandlerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RekvirentPostNrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DsPostNummer As calvaNex.dsPostNummer
    Friend WithEvents PostNrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostNrTableAdapter As calvaNex.dsPostNummerTableAdapters.PostNrTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonSortKommuneAlder As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSortKommune As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSortIngen As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents RadioButtonSortKommuneAlderOpdeling As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PriskodeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SatsTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SatsTyperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SatsTyperTableAdapter As calvaNex.dsRekvirentTableAdapters.SatsTyperTableAdapter
    Friend WithEvents PrisKodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrisKodeTableAdapter As calvaNex.dsRekvirentTableAdapters.PrisKodeTableAdapter
    Friend WithEvents TableAdapterManager As calvaNex.dsRekvirentTableAdapters.TableAdapterManager
    Friend WithEvents SamkorselKodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbKmGruppe As System.Windows.Forms.ComboBox
    Friend WithEvents cbAfregningsForm As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChAfregningTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChAfregningTypeTableAdapter As calvaNex.dsRekvirentTableAdapters.chAfregningTypeTableAdapter
    Friend WithEvents ChAfregningGruppeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChAfregningGruppeTableAdapter As calvaNex.dsRekvirentTableAdapters.chAfregningGruppeTableAdapter
    Friend WithEvents cbTimeType As System.Windows.Forms.ComboBox
    Friend WithEvents DsRekvirent1 As calvaNex.dsRekvirent
    Friend WithEvents ChTimeAfregningTyperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChTimeAfregningTyperTableAdapter As calvaNex.dsRekvirentTableAdapters.chTimeAfregningTyperTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AfregningLaastCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FakturaBilagCheckBox As System.Windows.Forms.CheckBox
End Class
