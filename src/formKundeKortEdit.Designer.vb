<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKundeKortEdit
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
        Dim KundeNummerLabel As System.Windows.Forms.Label
        Dim KundeNavnLabel As System.Windows.Forms.Label
        Dim KundeAdresse1Label As System.Windows.Forms.Label
        Dim KundeAdresse2Label As System.Windows.Forms.Label
        Dim KundePostNrLabel As System.Windows.Forms.Label
        Dim TelefonLabel1Label As System.Windows.Forms.Label
        Dim TelefonLabel2Label As System.Windows.Forms.Label
        Dim TelefonLabel3Label As System.Windows.Forms.Label
        Dim TelefonLabel4Label As System.Windows.Forms.Label
        Dim RekvirentIdentLabel As System.Windows.Forms.Label
        Dim SagsbehandlerLabel As System.Windows.Forms.Label
        Dim AfhAdresseLabel As System.Windows.Forms.Label
        Dim AflAdresseLabel As System.Windows.Forms.Label
        Dim KommuneNrLabel As System.Windows.Forms.Label
        Dim BagageLabel As System.Windows.Forms.Label
        Dim FodselsDagLabel As System.Windows.Forms.Label
        Dim KundeTypeLabel As System.Windows.Forms.Label
        Dim StartDatoLabel As System.Windows.Forms.Label
        Me.DsKundeKortEdit = New calvaNex.dsKundeKortEdit()
        Me.KunderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KunderTableAdapter = New calvaNex.dsKundeKortEditTableAdapters.KunderTableAdapter()
        Me.KundeNummerTextBox = New System.Windows.Forms.TextBox()
        Me.KundeNavnTextBox = New System.Windows.Forms.TextBox()
        Me.KundeAdresse1TextBox = New System.Windows.Forms.TextBox()
        Me.KundeAdresse2TextBox = New System.Windows.Forms.TextBox()
        Me.KundeTelefon1TextBox = New System.Windows.Forms.TextBox()
        Me.KundeTelefon2TextBox = New System.Windows.Forms.TextBox()
        Me.KundeTelefon3TextBox = New System.Windows.Forms.TextBox()
        Me.KundeTelefon4TextBox = New System.Windows.Forms.TextBox()
        Me.TelefonLabel1TextBox = New System.Windows.Forms.TextBox()
        Me.TelefonLabel2TextBox = New System.Windows.Forms.TextBox()
        Me.TelefonLabel3TextBox = New System.Windows.Forms.TextBox()
        Me.TelefonLabel4TextBox = New System.Windows.Forms.TextBox()
        Me.SagsbehandlerTextBox = New System.Windows.Forms.TextBox()
        Me.BemarkningTextBox = New System.Windows.Forms.TextBox()
        Me.AfhAdresseTextBox = New System.Windows.Forms.TextBox()
        Me.AflAdresseTextBox = New System.Windows.Forms.TextBox()
        Me.BagageTextBox = New System.Windows.Forms.TextBox()
        Me.FodselsDagDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.KundePostNrComboBox = New System.Windows.Forms.ComboBox()
        Me.PostNrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostNrTableAdapter = New calvaNex.dsKundeKortEditTableAdapters.PostNrTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxKommune = New System.Windows.Forms.CheckBox()
        Me.LabelPostBy = New System.Windows.Forms.Label()
        Me.KommuneNrComboBox = New System.Windows.Forms.ComboBox()
        Me.KommunerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KundeTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.KundeTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.OpdelingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RekvirentIdentComboBox = New System.Windows.Forms.ComboBox()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New calvaNex.dsKundeKortEditTableAdapters.TableAdapterManager()
        Me.KommunerTableAdapter = New calvaNex.dsKundeKortEditTableAdapters.KommunerTableAdapter()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SlutDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.StartDatoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RekvirentTableAdapter = New calvaNex.dsKundeKortEditTableAdapters.RekvirentTableAdapter()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.OpdelingTableAdapter = New calvaNex.dsKundeKortEditTableAdapters.OpdelingTableAdapter()
        Me.KundeTypeTableAdapter = New calvaNex.dsKundeKortEditTableAdapters.KundeTypeTableAdapter()
        KundeNummerLabel = New System.Windows.Forms.Label()
        KundeNavnLabel = New System.Windows.Forms.Label()
        KundeAdresse1Label = New System.Windows.Forms.Label()
        KundeAdresse2Label = New System.Windows.Forms.Label()
        KundePostNrLabel = New System.Windows.Forms.Label()
        TelefonLabel1Label = New System.Windows.Forms.Label()
        TelefonLabel2Label = New System.Windows.Forms.Label()
        TelefonLabel3Label = New System.Windows.Forms.Label()
        TelefonLabel4Label = New System.Windows.Forms.Label()
        RekvirentIdentLabel = New System.Windows.Forms.Label()
        SagsbehandlerLabel = New System.Windows.Forms.Label()
        AfhAdresseLabel = New System.Windows.Forms.Label()
        AflAdresseLabel = New System.Windows.Forms.Label()
        KommuneNrLabel = New System.Windows.Forms.Label()
        BagageLabel = New System.Windows.Forms.Label()
        FodselsDagLabel = New System.Windows.Forms.Label()
        KundeTypeLabel = New System.Windows.Forms.Label()
        StartDatoLabel = New System.Windows.Forms.Label()
        CType(Me.DsKundeKortEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostNrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KundeTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.OpdelingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'KundeNummerLabel
        '
        KundeNummerLabel.AutoSize = True
        KundeNummerLabel.Location = New System.Drawing.Point(6, 23)
        KundeNummerLabel.Name = "KundeNummerLabel"
        KundeNummerLabel.Size = New System.Drawing.Size(75, 13)
        KundeNummerLabel.TabIndex = 4
        KundeNummerLabel.Text = "Kundenummer"
        '
        'KundeNavnLabel
        '
        KundeNavnLabel.AutoSize = True
        KundeNavnLabel.Location = New System.Drawing.Point(6, 49)
        KundeNavnLabel.Name = "KundeNavnLabel"
        KundeNavnLabel.Size = New System.Drawing.Size(33, 13)
        KundeNavnLabel.TabIndex = 6
        KundeNavnLabel.Text = "Navn"
        '
        'KundeAdresse1Label
        '
        KundeAdresse1Label.AutoSize = True
        KundeAdresse1Label.Location = New System.Drawing.Point(6, 75)
        KundeAdresse1Label.Name = "KundeAdresse1Label"
        KundeAdresse1Label.Size = New System.Drawing.Size(51, 13)
        KundeAdresse1Label.TabIndex = 8
        KundeAdresse1Label.Text = "Adresse1"
        '
        'KundeAdresse2Label
        '
        KundeAdresse2Label.AutoSize = True
        KundeAdresse2Label.Location = New System.Drawing.Point(6, 101)
        KundeAdresse2Label.Name = "KundeAdresse2Label"
        KundeAdresse2Label.Size = New System.Drawing.Size(51, 13)
        KundeAdresse2Label.TabIndex = 10
        KundeAdresse2Label.Text = "Adresse2"
        '
        'KundePostNrLabel
        '
        KundePostNrLabel.AutoSize = True
        KundePostNrLabel.Location = New System.Drawing.Point(6, 127)
        KundePostNrLabel.Name = "KundePostNrLabel"
        KundePostNrLabel.Size = New System.Drawing.Size(54, 13)
        KundePostNrLabel.TabIndex = 12
        KundePostNrLabel.Text = "Postnr/By"
        '
        'TelefonLabel1Label
        '
        TelefonLabel1Label.AutoSize = True
        TelefonLabel1Label.Location = New System.Drawing.Point(6, 23)
        TelefonLabel1Label.Name = "TelefonLabel1Label"
        TelefonLabel1Label.Size = New System.Drawing.Size(52, 13)
        TelefonLabel1Label.TabIndex = 22
        TelefonLabel1Label.Text = "Telefon 1"
        '
        'TelefonLabel2Label
        '
        TelefonLabel2Label.AutoSize = True
        TelefonLabel2Label.Location = New System.Drawing.Point(6, 49)
        TelefonLabel2Label.Name = "TelefonLabel2Label"
        TelefonLabel2Label.Size = New System.Drawing.Size(52, 13)
        TelefonLabel2Label.TabIndex = 24
        TelefonLabel2Label.Text = "Telefon 2"
        '
        'TelefonLabel3Label
        '
        TelefonLabel3Label.AutoSize = True
        TelefonLabel3Label.Location = New System.Drawing.Point(6, 75)
        TelefonLabel3Label.Name = "TelefonLabel3Label"
        TelefonLabel3Label.Size = New System.Drawing.Size(52, 13)
        TelefonLabel3Label.TabIndex = 26
        TelefonLabel3Label.Text = "Telefon 3"
        '
        'TelefonLabel4Label
        '
        TelefonLabel4Label.AutoSize = True
        TelefonLabel4Label.Location = New System.Drawing.Point(6, 101)
        TelefonLabel4Label.Name = "TelefonLabel4Label"
        TelefonLabel4Label.Size = New System.Drawing.Size(52, 13)
        TelefonLabel4Label.TabIndex = 28
        TelefonLabel4Label.Text = "Telefon 4"
        '
        'RekvirentIdentLabel
        '
        RekvirentIdentLabel.AutoSize = True
        RekvirentIdentLabel.Location = New System.Drawing.Point(6, 67)
        RekvirentIdentLabel.Name = "RekvirentIdentLabel"
        RekvirentIdentLabel.Size = New System.Drawing.Size(53, 13)
        RekvirentIdentLabel.TabIndex = 30
        RekvirentIdentLabel.Text = "Rekvirent"
        '
        'SagsbehandlerLabel
        '
        SagsbehandlerLabel.AutoSize = True
        SagsbehandlerLabel.Location = New System.Drawing.Point(6, 30)
        SagsbehandlerLabel.Name = "SagsbehandlerLabel"
        SagsbehandlerLabel.Size = New System.Drawing.Size(78, 13)
        SagsbehandlerLabel.TabIndex = 32
        SagsbehandlerLabel.Text = "Sagsbehandler"
        '
        'AfhAdresseLabel
        '
        AfhAdresseLabel.AutoSize = True
        AfhAdresseLabel.Location = New System.Drawing.Point(6, 49)
        AfhAdresseLabel.Name = "AfhAdresseLabel"
        AfhAdresseLabel.Size = New System.Drawing.Size(58, 13)
        AfhAdresseLabel.TabIndex = 38
        AfhAdresseLabel.Text = "Afhentning"
        '
        'AflAdresseLabel
        '
        AflAdresseLabel.AutoSize = True
        AflAdresseLabel.Location = New System.Drawing.Point(6, 75)
        AflAdresseLabel.Name = "AflAdresseLabel"
        AflAdresseLabel.Size = New System.Drawing.Size(54, 13)
        AflAdresseLabel.TabIndex = 40
        AflAdresseLabel.Text = "Aflevering"
        '
        'KommuneNrLabel
        '
        KommuneNrLabel.AutoSize = True
        KommuneNrLabel.Location = New System.Drawing.Point(6, 286)
        KommuneNrLabel.Name = "KommuneNrLabel"
        KommuneNrLabel.Size = New System.Drawing.Size(77, 13)
        KommuneNrLabel.TabIndex = 42
        KommuneNrLabel.Text = "Hjemkommune"
        '
        'BagageLabel
        '
        BagageLabel.AutoSize = True
        BagageLabel.Location = New System.Drawing.Point(6, 108)
        BagageLabel.Name = "BagageLabel"
        BagageLabel.Size = New System.Drawing.Size(47, 13)
        BagageLabel.TabIndex = 44
        BagageLabel.Text = "Bagage:"
        '
        'FodselsDagLabel
        '
        FodselsDagLabel.AutoSize = True
        FodselsDagLabel.Location = New System.Drawing.Point(6, 165)
        FodselsDagLabel.Name = "FodselsDagLabel"
        FodselsDagLabel.Size = New System.Drawing.Size(64, 13)
        FodselsDagLabel.TabIndex = 46
        FodselsDagLabel.Text = "Fødselsdato"
        '
        'KundeTypeLabel
        '
        KundeTypeLabel.AutoSize = True
        KundeTypeLabel.Location = New System.Drawing.Point(6, 277)
        KundeTypeLabel.Name = "KundeTypeLabel"
        KundeTypeLabel.Size = New System.Drawing.Size(31, 13)
        KundeTypeLabel.TabIndex = 6
        KundeTypeLabel.Text = "Type"
        KundeTypeLabel.Visible = False
        '
        'StartDatoLabel
        '
        StartDatoLabel.AutoSize = True
        StartDatoLabel.Location = New System.Drawing.Point(6, 143)
        StartDatoLabel.Name = "StartDatoLabel"
        StartDatoLabel.Size = New System.Drawing.Size(57, 13)
        StartDatoLabel.TabIndex = 46
        StartDatoLabel.Text = "Gældende"
        '
        'DsKundeKortEdit
        '
        Me.DsKundeKortEdit.DataSetName = "dsKundeKortEdit"
        Me.DsKundeKortEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KunderBindingSource
        '
        Me.KunderBindingSource.DataMember = "Kunder"
        Me.KunderBindingSource.DataSource = Me.DsKundeKortEdit
        '
        'KunderTableAdapter
        '
        Me.KunderTableAdapter.ClearBeforeFill = True
        '
        'KundeNummerTextBox
        '
        Me.KundeNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeNummer", True))
        Me.KundeNummerTextBox.Location = New System.Drawing.Point(100, 20)
        Me.KundeNummerTextBox.MaxLength = 6
        Me.KundeNummerTextBox.Name = "KundeNummerTextBox"
        Me.KundeNummerTextBox.Size = New System.Drawing.Size(61, 20)
        Me.KundeNummerTextBox.TabIndex = 0
        '
        'KundeNavnTextBox
        '
        Me.KundeNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeNavn", True))
        Me.KundeNavnTextBox.Location = New System.Drawing.Point(100, 46)
        Me.KundeNavnTextBox.MaxLength = 50
        Me.KundeNavnTextBox.Name = "KundeNavnTextBox"
        Me.KundeNavnTextBox.Size = New System.Drawing.Size(310, 20)
        Me.KundeNavnTextBox.TabIndex = 1
        '
        'KundeAdresse1TextBox
        '
        Me.KundeAdresse1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeAdresse1", True))
        Me.KundeAdresse1TextBox.Location = New System.Drawing.Point(100, 72)
        Me.KundeAdresse1TextBox.MaxLength = 50
        Me.KundeAdresse1TextBox.Name = "KundeAdresse1TextBox"
        Me.KundeAdresse1TextBox.Size = New System.Drawing.Size(310, 20)
        Me.KundeAdresse1TextBox.TabIndex = 2
        '
        'KundeAdresse2TextBox
        '
        Me.KundeAdresse2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeAdresse2", True))
        Me.KundeAdresse2TextBox.Location = New System.Drawing.Point(100, 98)
        Me.KundeAdresse2TextBox.MaxLength = 50
        Me.KundeAdresse2TextBox.Name = "KundeAdresse2TextBox"
        Me.KundeAdresse2TextBox.Size = New System.Drawing.Size(310, 20)
        Me.KundeAdresse2TextBox.TabIndex = 3
        '
        'KundeTelefon1TextBox
        '
        Me.KundeTelefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeTelefon1", True))
        Me.KundeTelefon1TextBox.Location = New System.Drawing.Point(306, 19)
        Me.KundeTelefon1TextBox.MaxLength = 11
        Me.KundeTelefon1TextBox.Name = "KundeTelefon1TextBox"
        Me.KundeTelefon1TextBox.Size = New System.Drawing.Size(93, 20)
        Me.KundeTelefon1TextBox.TabIndex = 1
        '
        'KundeTelefon2TextBox
        '
        Me.KundeTelefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeTelefon2", True))
        Me.KundeTelefon2TextBox.Location = New System.Drawing.Point(306, 45)
        Me.KundeTelefon2TextBox.MaxLength = 11
        Me.KundeTelefon2TextBox.Name = "KundeTelefon2TextBox"
        Me.KundeTelefon2TextBox.Size = New System.Drawing.Size(93, 20)
        Me.KundeTelefon2TextBox.TabIndex = 3
        '
        'KundeTelefon3TextBox
        '
        Me.KundeTelefon3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeTelefon3", True))
        Me.KundeTelefon3TextBox.Location = New System.Drawing.Point(306, 71)
        Me.KundeTelefon3TextBox.MaxLength = 11
        Me.KundeTelefon3TextBox.Name = "KundeTelefon3TextBox"
        Me.KundeTelefon3TextBox.Size = New System.Drawing.Size(93, 20)
        Me.KundeTelefon3TextBox.TabIndex = 5
        '
        'KundeTelefon4TextBox
        '
        Me.KundeTelefon4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "KundeTelefon4", True))
        Me.KundeTelefon4TextBox.Location = New System.Drawing.Point(306, 97)
        Me.KundeTelefon4TextBox.MaxLength = 11
        Me.KundeTelefon4TextBox.Name = "KundeTelefon4TextBox"
        Me.KundeTelefon4TextBox.Size = New System.Drawing.Size(93, 20)
        Me.KundeTelefon4TextBox.TabIndex = 7
        '
        'TelefonLabel1TextBox
        '
        Me.TelefonLabel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "TelefonLabel1", True))
        Me.TelefonLabel1TextBox.Location = New System.Drawing.Point(100, 20)
        Me.TelefonLabel1TextBox.MaxLength = 20
        Me.TelefonLabel1TextBox.Name = "TelefonLabel1TextBox"
        Me.TelefonLabel1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.TelefonLabel1TextBox.TabIndex = 0
        '
        'TelefonLabel2TextBox
        '
        Me.TelefonLabel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "TelefonLabel2", True))
        Me.TelefonLabel2TextBox.Location = New System.Drawing.Point(100, 46)
        Me.TelefonLabel2TextBox.MaxLength = 20
        Me.TelefonLabel2TextBox.Name = "TelefonLabel2TextBox"
        Me.TelefonLabel2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.TelefonLabel2TextBox.TabIndex = 2
        '
        'TelefonLabel3TextBox
        '
        Me.TelefonLabel3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "TelefonLabel3", True))
        Me.TelefonLabel3TextBox.Location = New System.Drawing.Point(100, 72)
        Me.TelefonLabel3TextBox.MaxLength = 20
        Me.TelefonLabel3TextBox.Name = "TelefonLabel3TextBox"
        Me.TelefonLabel3TextBox.Size = New System.Drawing.Size(200, 20)
        Me.TelefonLabel3TextBox.TabIndex = 4
        '
        'TelefonLabel4TextBox
        '
        Me.TelefonLabel4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "TelefonLabel4", True))
        Me.TelefonLabel4TextBox.Location = New System.Drawing.Point(100, 98)
        Me.TelefonLabel4TextBox.MaxLength = 20
        Me.TelefonLabel4TextBox.Name = "TelefonLabel4TextBox"
        Me.TelefonLabel4TextBox.Size = New System.Drawing.Size(200, 20)
        Me.TelefonLabel4TextBox.TabIndex = 6
        '
        'SagsbehandlerTextBox
        '
        Me.SagsbehandlerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "Sagsbehandler", True))
        Me.SagsbehandlerTextBox.Location = New System.Drawing.Point(100, 27)
        Me.SagsbehandlerTextBox.MaxLength = 6
        Me.SagsbehandlerTextBox.Name = "SagsbehandlerTextBox"
        Me.SagsbehandlerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SagsbehandlerTextBox.TabIndex = 0
        '
        'BemarkningTextBox
        '
        Me.BemarkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "Bemarkning", True))
        Me.BemarkningTextBox.Location = New System.Drawing.Point(100, 188)
        Me.BemarkningTextBox.MaxLength = 256
        Me.BemarkningTextBox.Multiline = True
        Me.BemarkningTextBox.Name = "BemarkningTextBox"
        Me.BemarkningTextBox.Size = New System.Drawing.Size(310, 80)
        Me.BemarkningTextBox.TabIndex = 6
        '
        'AfhAdresseTextBox
        '
        Me.AfhAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "AfhAdresse", True))
        Me.AfhAdresseTextBox.Location = New System.Drawing.Point(100, 46)
        Me.AfhAdresseTextBox.MaxLength = 50
        Me.AfhAdresseTextBox.Name = "AfhAdresseTextBox"
        Me.AfhAdresseTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AfhAdresseTextBox.TabIndex = 0
        '
        'AflAdresseTextBox
        '
        Me.AflAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "AflAdresse", True))
        Me.AflAdresseTextBox.Location = New System.Drawing.Point(100, 72)
        Me.AflAdresseTextBox.MaxLength = 50
        Me.AflAdresseTextBox.Name = "AflAdresseTextBox"
        Me.AflAdresseTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AflAdresseTextBox.TabIndex = 1
        '
        'BagageTextBox
        '
        Me.BagageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KunderBindingSource, "Bagage", True))
        Me.BagageTextBox.Location = New System.Drawing.Point(100, 105)
        Me.BagageTextBox.MaxLength = 24
        Me.BagageTextBox.Name = "BagageTextBox"
        Me.BagageTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BagageTextBox.TabIndex = 2
        '
        'FodselsDagDateTimePicker
        '
        Me.FodselsDagDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FodselsDagDateTimePicker.Location = New System.Drawing.Point(100, 162)
        Me.FodselsDagDateTimePicker.Name = "FodselsDagDateTimePicker"
        Me.FodselsDagDateTimePicker.ShowCheckBox = True
        Me.FodselsDagDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.FodselsDagDateTimePicker.TabIndex = 5
        '
        'KundePostNrComboBox
        '
        Me.KundePostNrComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.KundePostNrComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KundePostNrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KunderBindingSource, "KundePostNr", True))
        Me.KundePostNrComboBox.DataSource = Me.PostNrBindingSource
        Me.KundePostNrComboBox.DisplayMember = "PostNr"
        Me.KundePostNrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KundePostNrComboBox.FormattingEnabled = True
        Me.KundePostNrComboBox.Location = New System.Drawing.Point(100, 124)
        Me.KundePostNrComboBox.Name = "KundePostNrComboBox"
        Me.KundePostNrComboBox.Size = New System.Drawing.Size(61, 21)
        Me.KundePostNrComboBox.TabIndex = 4
        Me.KundePostNrComboBox.ValueMember = "PostNr"
        '
        'PostNrBindingSource
        '
        Me.PostNrBindingSource.DataMember = "PostNr"
        Me.PostNrBindingSource.DataSource = Me.DsKundeKortEdit
        '
        'PostNrTableAdapter
        '
        Me.PostNrTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxKommune)
        Me.GroupBox1.Controls.Add(Me.LabelPostBy)
        Me.GroupBox1.Controls.Add(Me.KommuneNrComboBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BemarkningTextBox)
        Me.GroupBox1.Controls.Add(KundeNummerLabel)
        Me.GroupBox1.Controls.Add(KundePostNrLabel)
        Me.GroupBox1.Controls.Add(Me.KundeAdresse2TextBox)
        Me.GroupBox1.Controls.Add(Me.KundePostNrComboBox)
        Me.GroupBox1.Controls.Add(KommuneNrLabel)
        Me.GroupBox1.Controls.Add(KundeAdresse2Label)
        Me.GroupBox1.Controls.Add(Me.KundeAdresse1TextBox)
        Me.GroupBox1.Controls.Add(Me.KundeNummerTextBox)
        Me.GroupBox1.Controls.Add(KundeAdresse1Label)
        Me.GroupBox1.Controls.Add(KundeNavnLabel)
        Me.GroupBox1.Controls.Add(Me.KundeNavnTextBox)
        Me.GroupBox1.Controls.Add(Me.FodselsDagDateTimePicker)
        Me.GroupBox1.Controls.Add(FodselsDagLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(434, 321)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'CheckBoxKommune
        '
        Me.CheckBoxKommune.AutoSize = True
        Me.CheckBoxKommune.Location = New System.Drawing.Point(100, 286)
        Me.CheckBoxKommune.Name = "CheckBoxKommune"
        Me.CheckBoxKommune.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxKommune.TabIndex = 51
        Me.CheckBoxKommune.UseVisualStyleBackColor = True
        '
        'LabelPostBy
        '
        Me.LabelPostBy.AutoSize = True
        Me.LabelPostBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostNrBindingSource, "ByNavn", True))
        Me.LabelPostBy.Location = New System.Drawing.Point(167, 127)
        Me.LabelPostBy.Name = "LabelPostBy"
        Me.LabelPostBy.Size = New System.Drawing.Size(39, 13)
        Me.LabelPostBy.TabIndex = 50
        Me.LabelPostBy.Text = "Label3"
        '
        'KommuneNrComboBox
        '
        Me.KommuneNrComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.KommuneNrComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KommuneNrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KunderBindingSource, "KommuneNr", True))
        Me.KommuneNrComboBox.DataSource = Me.KommunerBindingSource
        Me.KommuneNrComboBox.DisplayMember = "KommuneNavn"
        Me.KommuneNrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KommuneNrComboBox.FormattingEnabled = True
        Me.KommuneNrComboBox.Location = New System.Drawing.Point(121, 283)
        Me.KommuneNrComboBox.Name = "KommuneNrComboBox"
        Me.KommuneNrComboBox.Size = New System.Drawing.Size(289, 21)
        Me.KommuneNrComboBox.TabIndex = 7
        Me.KommuneNrComboBox.ValueMember = "KommuneNr"
        '
        'KommunerBindingSource
        '
        Me.KommunerBindingSource.DataMember = "Kommuner"
        Me.KommunerBindingSource.DataSource = Me.DsKundeKortEdit
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Bemærkning"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.KundeTypeComboBox)
        Me.GroupBox2.Controls.Add(Me.TelefonLabel1TextBox)
        Me.GroupBox2.Controls.Add(KundeTypeLabel)
        Me.GroupBox2.Controls.Add(Me.TelefonLabel4TextBox)
        Me.GroupBox2.Controls.Add(TelefonLabel4Label)
        Me.GroupBox2.Controls.Add(Me.TelefonLabel3TextBox)
        Me.GroupBox2.Controls.Add(Me.KundeTelefon1TextBox)
        Me.GroupBox2.Controls.Add(TelefonLabel3Label)
        Me.GroupBox2.Controls.Add(Me.KundeTelefon2TextBox)
        Me.GroupBox2.Controls.Add(Me.TelefonLabel2TextBox)
        Me.GroupBox2.Controls.Add(TelefonLabel2Label)
        Me.GroupBox2.Controls.Add(Me.KundeTelefon3TextBox)
        Me.GroupBox2.Controls.Add(TelefonLabel1Label)
        Me.GroupBox2.Controls.Add(Me.KundeTelefon4TextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(453, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(434, 312)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Telefoner"
        '
        'KundeTypeComboBox
        '
        Me.KundeTypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KundeTypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KundeTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KunderBindingSource, "KundeType", True))
        Me.KundeTypeComboBox.DataSource = Me.KundeTypeBindingSource
        Me.KundeTypeComboBox.DisplayMember = "KundeType"
        Me.KundeTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KundeTypeComboBox.FormattingEnabled = True
        Me.KundeTypeComboBox.Location = New System.Drawing.Point(100, 274)
        Me.KundeTypeComboBox.Name = "KundeTypeComboBox"
        Me.KundeTypeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.KundeTypeComboBox.TabIndex = 7
        Me.KundeTypeComboBox.ValueMember = "KundeTypeID"
        Me.KundeTypeComboBox.Visible = False
        '
        'KundeTypeBindingSource
        '
        Me.KundeTypeBindingSource.DataMember = "KundeType"
        Me.KundeTypeBindingSource.DataSource = Me.DsKundeKortEdit
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.RekvirentIdentComboBox)
        Me.GroupBox3.Controls.Add(RekvirentIdentLabel)
        Me.GroupBox3.Controls.Add(SagsbehandlerLabel)
        Me.GroupBox3.Controls.Add(Me.SagsbehandlerTextBox)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 342)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(434, 178)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bilag"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Opdeling"
        Me.Label3.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KunderBindingSource, "Opdeling", True))
        Me.ComboBox1.DataSource = Me.OpdelingBindingSource
        Me.ComboBox1.DisplayMember = "Opdeling"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(100, 103)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.ValueMember = "OpdelingID"
        Me.ComboBox1.Visible = False
        '
        'OpdelingBindingSource
        '
        Me.OpdelingBindingSource.DataMember = "Opdeling"
        Me.OpdelingBindingSource.DataSource = Me.DsKundeKortEdit
        '
        'RekvirentIdentComboBox
        '
        Me.RekvirentIdentComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.RekvirentIdentComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RekvirentIdentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KunderBindingSource, "RekvirentIdent", True))
        Me.RekvirentIdentComboBox.DataSource = Me.RekvirentBindingSource
        Me.RekvirentIdentComboBox.DisplayMember = "RekvirentNavn"
        Me.RekvirentIdentComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RekvirentIdentComboBox.FormattingEnabled = True
        Me.RekvirentIdentComboBox.Location = New System.Drawing.Point(100, 64)
        Me.RekvirentIdentComboBox.MaxDropDownItems = 32
        Me.RekvirentIdentComboBox.Name = "RekvirentIdentComboBox"
        Me.RekvirentIdentComboBox.Size = New System.Drawing.Size(200, 21)
        Me.RekvirentIdentComboBox.TabIndex = 1
        Me.RekvirentIdentComboBox.ValueMember = "RekvirentID"
        '
        'RekvirentBindingSource
        '
        Me.RekvirentBindingSource.DataMember = "Rekvirent"
        Me.RekvirentBindingSource.DataSource = Me.DsKundeKortEdit
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KunderTableAdapter = Me.KunderTableAdapter
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsKundeKortEditTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KommunerTableAdapter
        '
        Me.KommunerTableAdapter.ClearBeforeFill = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SlutDatoDateTimePicker)
        Me.GroupBox4.Controls.Add(StartDatoLabel)
        Me.GroupBox4.Controls.Add(Me.StartDatoDateTimePicker)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.AfhAdresseTextBox)
        Me.GroupBox4.Controls.Add(AfhAdresseLabel)
        Me.GroupBox4.Controls.Add(Me.BagageTextBox)
        Me.GroupBox4.Controls.Add(AflAdresseLabel)
        Me.GroupBox4.Controls.Add(BagageLabel)
        Me.GroupBox4.Controls.Add(Me.AflAdresseTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(453, 342)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(434, 178)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Køreplan"
        '
        'SlutDatoDateTimePicker
        '
        Me.SlutDatoDateTimePicker.Checked = False
        Me.SlutDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SlutDatoDateTimePicker.Location = New System.Drawing.Point(206, 140)
        Me.SlutDatoDateTimePicker.Name = "SlutDatoDateTimePicker"
        Me.SlutDatoDateTimePicker.ShowCheckBox = True
        Me.SlutDatoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.SlutDatoDateTimePicker.TabIndex = 4
        '
        'StartDatoDateTimePicker
        '
        Me.StartDatoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatoDateTimePicker.Location = New System.Drawing.Point(100, 140)
        Me.StartDatoDateTimePicker.Name = "StartDatoDateTimePicker"
        Me.StartDatoDateTimePicker.Size = New System.Drawing.Size(80, 20)
        Me.StartDatoDateTimePicker.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Adresser for"
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(733, 535)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 4
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortryd.Location = New System.Drawing.Point(814, 535)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 5
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'OpdelingTableAdapter
        '
        Me.OpdelingTableAdapter.ClearBeforeFill = True
        '
        'KundeTypeTableAdapter
        '
        Me.KundeTypeTableAdapter.ClearBeforeFill = True
        '
        'FormKundeKortEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonFortryd
        Me.ClientSize = New System.Drawing.Size(901, 570)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormKundeKortEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormKundeKortEdit"
        CType(Me.DsKundeKortEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostNrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.KundeTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.OpdelingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsKundeKortEdit As calvaNex.dsKundeKortEdit
    Friend WithEvents KunderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KunderTableAdapter As calvaNex.dsKundeKortEditTableAdapters.KunderTableAdapter
    Friend WithEvents KundeNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeAdresse1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeAdresse2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeTelefon1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeTelefon2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeTelefon3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeTelefon4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonLabel1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonLabel2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonLabel3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonLabel4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SagsbehandlerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BemarkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AfhAdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AflAdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BagageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FodselsDagDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents KundePostNrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PostNrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostNrTableAdapter As calvaNex.dsKundeKortEditTableAdapters.PostNrTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KommuneNrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TableAdapterManager As calvaNex.dsKundeKortEditTableAdapters.TableAdapterManager
    Friend WithEvents KommunerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KommunerTableAdapter As calvaNex.dsKundeKortEditTableAdapters.KommunerTableAdapter
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RekvirentIdentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RekvirentTableAdapter As calvaNex.dsKundeKortEditTableAdapters.RekvirentTableAdapter
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents LabelPostBy As System.Windows.Forms.Label
    Friend WithEvents CheckBoxKommune As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents OpdelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpdelingTableAdapter As calvaNex.dsKundeKortEditTableAdapters.OpdelingTableAdapter
    Friend WithEvents KundeTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents KundeTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundeTypeTableAdapter As calvaNex.dsKundeKortEditTableAdapters.KundeTypeTableAdapter
    Friend WithEvents SlutDatoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDatoDateTimePicker As System.Windows.Forms.DateTimePicker
End Class
