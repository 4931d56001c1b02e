<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formcalvaNexSettings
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
        Dim FirmaNavnLabel As System.Windows.Forms.Label
        Dim FirmaAdresse1Label As System.Windows.Forms.Label
        Dim FirmaAdresse2Label As System.Windows.Forms.Label
        Dim FirmaPostNrLabel As System.Windows.Forms.Label
        Dim FirmaTelefon1Label As System.Windows.Forms.Label
        Dim FirmaFaxLabel As System.Windows.Forms.Label
        Dim FirmaMail1Label As System.Windows.Forms.Label
        Dim FirmaWWWLabel As System.Windows.Forms.Label
        Dim FirmaBankNavnLabel As System.Windows.Forms.Label
        Dim FirmaBankRegnrLabel As System.Windows.Forms.Label
        Dim FirmaBankKontonrLabel As System.Windows.Forms.Label
        Dim FirmaGiroKontoLabel As System.Windows.Forms.Label
        Dim FirmaSEnrLabel As System.Windows.Forms.Label
        Dim FirmaFInummerLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FirmaNavnTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFirma = New calvaNex.dsFirma()
        Me.FirmaAdresse1TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaAdresse2TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaPostNrTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaTelefon1TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaTelefon2TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaFaxTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaMail1TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaMail2TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaWWWTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaBankNavnTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaBankRegnrTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaBankKontonrTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaGiroKontoTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaSEnrTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaFInummerTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxShowResetBtn = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonBilagPath = New System.Windows.Forms.Button()
        Me.LabelBilagPath = New System.Windows.Forms.Label()
        Me.cbMasterOverWritePlan = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSettingShowPassengers = New System.Windows.Forms.CheckBox()
        Me.AutoLockDays = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxUdskrivKoreListe = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutolock = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUdvKoreListe = New System.Windows.Forms.CheckBox()
        Me.CheckBoxHideInaktive = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GemKoreplanMaander = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbKalAntalDageFrem = New System.Windows.Forms.MaskedTextBox()
        Me.cbAutoUpdateKalender = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbCopyRight = New System.Windows.Forms.Label()
        Me.lbCompany = New System.Windows.Forms.Label()
        Me.lbProduct = New System.Windows.Forms.Label()
        Me.LbVersion = New System.Windows.Forms.Label()
        Me.gbFirma = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonOprydning = New System.Windows.Forms.Button()
        Me.ShowTestID = New System.Windows.Forms.CheckBox()
        Me.btnGods = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnPostNumre = New System.Windows.Forms.Button()
        Me.btnKommuner = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FeriePlanDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeriePlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFeriePlan = New calvaNex.dsFeriePlan()
        Me.ButtonSatser = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ButtonChauffører = New System.Windows.Forms.Button()
        Me.ButtonVogne = New System.Windows.Forms.Button()
        Me.UserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Navn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.isChauffor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProgVersion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ButtonUnLock = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxshowGPSdata = New System.Windows.Forms.CheckBox()
        Me.ButtonOverenskomst = New System.Windows.Forms.Button()
        Me.ButtonVagtTyper = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.SetBilagPath = New System.Windows.Forms.FolderBrowserDialog()
        Me.FeriePlanTableAdapter = New calvaNex.dsFeriePlanTableAdapters.FeriePlanTableAdapter()
        Me.FirmaTableAdapter = New calvaNex.dsFirmaTableAdapters.FirmaTableAdapter()
        Me.TableAdapterManager = New calvaNex.dsFirmaTableAdapters.TableAdapterManager()
        Me.UserTableAdapter = New calvaNex.dsFirmaTableAdapters.UserTableAdapter()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ButtonOprydKunde = New System.Windows.Forms.Button()
        FirmaNavnLabel = New System.Windows.Forms.Label()
        FirmaAdresse1Label = New System.Windows.Forms.Label()
        FirmaAdresse2Label = New System.Windows.Forms.Label()
        FirmaPostNrLabel = New System.Windows.Forms.Label()
        FirmaTelefon1Label = New System.Windows.Forms.Label()
        FirmaFaxLabel = New System.Windows.Forms.Label()
        FirmaMail1Label = New System.Windows.Forms.Label()
        FirmaWWWLabel = New System.Windows.Forms.Label()
        FirmaBankNavnLabel = New System.Windows.Forms.Label()
        FirmaBankRegnrLabel = New System.Windows.Forms.Label()
        FirmaBankKontonrLabel = New System.Windows.Forms.Label()
        FirmaGiroKontoLabel = New System.Windows.Forms.Label()
        FirmaSEnrLabel = New System.Windows.Forms.Label()
        FirmaFInummerLabel = New System.Windows.Forms.Label()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AutoLockDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GemKoreplanMaander, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFirma.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FeriePlanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeriePlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFeriePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirmaNavnLabel
        '
        FirmaNavnLabel.AutoSize = True
        FirmaNavnLabel.Location = New System.Drawing.Point(12, 33)
        FirmaNavnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaNavnLabel.Name = "FirmaNavnLabel"
        FirmaNavnLabel.Size = New System.Drawing.Size(45, 17)
        FirmaNavnLabel.TabIndex = 0
        FirmaNavnLabel.Text = "Navn:"
        '
        'FirmaAdresse1Label
        '
        FirmaAdresse1Label.AutoSize = True
        FirmaAdresse1Label.Location = New System.Drawing.Point(12, 65)
        FirmaAdresse1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaAdresse1Label.Name = "FirmaAdresse1Label"
        FirmaAdresse1Label.Size = New System.Drawing.Size(64, 17)
        FirmaAdresse1Label.TabIndex = 2
        FirmaAdresse1Label.Text = "Adresse:"
        '
        'FirmaAdresse2Label
        '
        FirmaAdresse2Label.AutoSize = True
        FirmaAdresse2Label.Location = New System.Drawing.Point(12, 97)
        FirmaAdresse2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaAdresse2Label.Name = "FirmaAdresse2Label"
        FirmaAdresse2Label.Size = New System.Drawing.Size(64, 17)
        FirmaAdresse2Label.TabIndex = 4
        FirmaAdresse2Label.Text = "Adresse:"
        '
        'FirmaPostNrLabel
        '
        FirmaPostNrLabel.AutoSize = True
        FirmaPostNrLabel.Location = New System.Drawing.Point(12, 129)
        FirmaPostNrLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaPostNrLabel.Name = "FirmaPostNrLabel"
        FirmaPostNrLabel.Size = New System.Drawing.Size(53, 17)
        FirmaPostNrLabel.TabIndex = 6
        FirmaPostNrLabel.Text = "Postnr:"
        '
        'FirmaTelefon1Label
        '
        FirmaTelefon1Label.AutoSize = True
        FirmaTelefon1Label.Location = New System.Drawing.Point(12, 161)
        FirmaTelefon1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaTelefon1Label.Name = "FirmaTelefon1Label"
        FirmaTelefon1Label.Size = New System.Drawing.Size(60, 17)
        FirmaTelefon1Label.TabIndex = 8
        FirmaTelefon1Label.Text = "Telefon:"
        '
        'FirmaFaxLabel
        '
        FirmaFaxLabel.AutoSize = True
        FirmaFaxLabel.Location = New System.Drawing.Point(463, 161)
        FirmaFaxLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaFaxLabel.Name = "FirmaFaxLabel"
        FirmaFaxLabel.Size = New System.Drawing.Size(34, 17)
        FirmaFaxLabel.TabIndex = 12
        FirmaFaxLabel.Text = "Fax:"
        '
        'FirmaMail1Label
        '
        FirmaMail1Label.AutoSize = True
        FirmaMail1Label.Location = New System.Drawing.Point(12, 193)
        FirmaMail1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaMail1Label.Name = "FirmaMail1Label"
        FirmaMail1Label.Size = New System.Drawing.Size(37, 17)
        FirmaMail1Label.TabIndex = 14
        FirmaMail1Label.Text = "Mail:"
        '
        'FirmaWWWLabel
        '
        FirmaWWWLabel.AutoSize = True
        FirmaWWWLabel.Location = New System.Drawing.Point(12, 225)
        FirmaWWWLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaWWWLabel.Name = "FirmaWWWLabel"
        FirmaWWWLabel.Size = New System.Drawing.Size(89, 17)
        FirmaWWWLabel.TabIndex = 18
        FirmaWWWLabel.Text = "Hjemmeside:"
        '
        'FirmaBankNavnLabel
        '
        FirmaBankNavnLabel.AutoSize = True
        FirmaBankNavnLabel.Location = New System.Drawing.Point(12, 289)
        FirmaBankNavnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaBankNavnLabel.Name = "FirmaBankNavnLabel"
        FirmaBankNavnLabel.Size = New System.Drawing.Size(44, 17)
        FirmaBankNavnLabel.TabIndex = 20
        FirmaBankNavnLabel.Text = "Bank:"
        '
        'FirmaBankRegnrLabel
        '
        FirmaBankRegnrLabel.AutoSize = True
        FirmaBankRegnrLabel.Location = New System.Drawing.Point(12, 321)
        FirmaBankRegnrLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaBankRegnrLabel.Name = "FirmaBankRegnrLabel"
        FirmaBankRegnrLabel.Size = New System.Drawing.Size(87, 17)
        FirmaBankRegnrLabel.TabIndex = 22
        FirmaBankRegnrLabel.Text = "Bank Regnr:"
        '
        'FirmaBankKontonrLabel
        '
        FirmaBankKontonrLabel.AutoSize = True
        FirmaBankKontonrLabel.Location = New System.Drawing.Point(361, 321)
        FirmaBankKontonrLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaBankKontonrLabel.Name = "FirmaBankKontonrLabel"
        FirmaBankKontonrLabel.Size = New System.Drawing.Size(98, 17)
        FirmaBankKontonrLabel.TabIndex = 24
        FirmaBankKontonrLabel.Text = "Bank Kontonr:"
        '
        'FirmaGiroKontoLabel
        '
        FirmaGiroKontoLabel.AutoSize = True
        FirmaGiroKontoLabel.Location = New System.Drawing.Point(12, 353)
        FirmaGiroKontoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaGiroKontoLabel.Name = "FirmaGiroKontoLabel"
        FirmaGiroKontoLabel.Size = New System.Drawing.Size(74, 17)
        FirmaGiroKontoLabel.TabIndex = 26
        FirmaGiroKontoLabel.Text = "Girokonto:"
        '
        'FirmaSEnrLabel
        '
        FirmaSEnrLabel.AutoSize = True
        FirmaSEnrLabel.Location = New System.Drawing.Point(12, 257)
        FirmaSEnrLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaSEnrLabel.Name = "FirmaSEnrLabel"
        FirmaSEnrLabel.Size = New System.Drawing.Size(43, 17)
        FirmaSEnrLabel.TabIndex = 28
        FirmaSEnrLabel.Text = "SEnr:"
        '
        'FirmaFInummerLabel
        '
        FirmaFInummerLabel.AutoSize = True
        FirmaFInummerLabel.Location = New System.Drawing.Point(361, 357)
        FirmaFInummerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirmaFInummerLabel.Name = "FirmaFInummerLabel"
        FirmaFInummerLabel.Size = New System.Drawing.Size(78, 17)
        FirmaFInummerLabel.TabIndex = 30
        FirmaFInummerLabel.Text = "FI nummer:"
        '
        'FirmaNavnTextBox
        '
        Me.FirmaNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaNavn", True))
        Me.FirmaNavnTextBox.Location = New System.Drawing.Point(157, 30)
        Me.FirmaNavnTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaNavnTextBox.Name = "FirmaNavnTextBox"
        Me.FirmaNavnTextBox.Size = New System.Drawing.Size(481, 22)
        Me.FirmaNavnTextBox.TabIndex = 1
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.DsFirma
        '
        'DsFirma
        '
        Me.DsFirma.DataSetName = "dsFirma"
        Me.DsFirma.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FirmaAdresse1TextBox
        '
        Me.FirmaAdresse1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaAdresse1", True))
        Me.FirmaAdresse1TextBox.Location = New System.Drawing.Point(157, 62)
        Me.FirmaAdresse1TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaAdresse1TextBox.Name = "FirmaAdresse1TextBox"
        Me.FirmaAdresse1TextBox.Size = New System.Drawing.Size(481, 22)
        Me.FirmaAdresse1TextBox.TabIndex = 3
        '
        'FirmaAdresse2TextBox
        '
        Me.FirmaAdresse2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaAdresse2", True))
        Me.FirmaAdresse2TextBox.Location = New System.Drawing.Point(157, 94)
        Me.FirmaAdresse2TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaAdresse2TextBox.Name = "FirmaAdresse2TextBox"
        Me.FirmaAdresse2TextBox.Size = New System.Drawing.Size(481, 22)
        Me.FirmaAdresse2TextBox.TabIndex = 5
        '
        'FirmaPostNrTextBox
        '
        Me.FirmaPostNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaPostNr", True))
        Me.FirmaPostNrTextBox.Location = New System.Drawing.Point(157, 126)
        Me.FirmaPostNrTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaPostNrTextBox.Name = "FirmaPostNrTextBox"
        Me.FirmaPostNrTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaPostNrTextBox.TabIndex = 7
        '
        'FirmaTelefon1TextBox
        '
        Me.FirmaTelefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaTelefon1", True))
        Me.FirmaTelefon1TextBox.Location = New System.Drawing.Point(157, 158)
        Me.FirmaTelefon1TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaTelefon1TextBox.Name = "FirmaTelefon1TextBox"
        Me.FirmaTelefon1TextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaTelefon1TextBox.TabIndex = 9
        '
        'FirmaTelefon2TextBox
        '
        Me.FirmaTelefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaTelefon2", True))
        Me.FirmaTelefon2TextBox.Location = New System.Drawing.Point(299, 158)
        Me.FirmaTelefon2TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaTelefon2TextBox.Name = "FirmaTelefon2TextBox"
        Me.FirmaTelefon2TextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaTelefon2TextBox.TabIndex = 11
        '
        'FirmaFaxTextBox
        '
        Me.FirmaFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaFax", True))
        Me.FirmaFaxTextBox.Location = New System.Drawing.Point(507, 158)
        Me.FirmaFaxTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaFaxTextBox.Name = "FirmaFaxTextBox"
        Me.FirmaFaxTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaFaxTextBox.TabIndex = 13
        '
        'FirmaMail1TextBox
        '
        Me.FirmaMail1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaMail1", True))
        Me.FirmaMail1TextBox.Location = New System.Drawing.Point(157, 190)
        Me.FirmaMail1TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaMail1TextBox.Name = "FirmaMail1TextBox"
        Me.FirmaMail1TextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaMail1TextBox.TabIndex = 15
        '
        'FirmaMail2TextBox
        '
        Me.FirmaMail2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaMail2", True))
        Me.FirmaMail2TextBox.Location = New System.Drawing.Point(299, 190)
        Me.FirmaMail2TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaMail2TextBox.Name = "FirmaMail2TextBox"
        Me.FirmaMail2TextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaMail2TextBox.TabIndex = 17
        '
        'FirmaWWWTextBox
        '
        Me.FirmaWWWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaWWW", True))
        Me.FirmaWWWTextBox.Location = New System.Drawing.Point(157, 222)
        Me.FirmaWWWTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaWWWTextBox.Name = "FirmaWWWTextBox"
        Me.FirmaWWWTextBox.Size = New System.Drawing.Size(481, 22)
        Me.FirmaWWWTextBox.TabIndex = 19
        '
        'FirmaBankNavnTextBox
        '
        Me.FirmaBankNavnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaBankNavn", True))
        Me.FirmaBankNavnTextBox.Location = New System.Drawing.Point(157, 286)
        Me.FirmaBankNavnTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaBankNavnTextBox.Name = "FirmaBankNavnTextBox"
        Me.FirmaBankNavnTextBox.Size = New System.Drawing.Size(340, 22)
        Me.FirmaBankNavnTextBox.TabIndex = 21
        '
        'FirmaBankRegnrTextBox
        '
        Me.FirmaBankRegnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaBankRegnr", True))
        Me.FirmaBankRegnrTextBox.Location = New System.Drawing.Point(157, 318)
        Me.FirmaBankRegnrTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaBankRegnrTextBox.Name = "FirmaBankRegnrTextBox"
        Me.FirmaBankRegnrTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaBankRegnrTextBox.TabIndex = 23
        '
        'FirmaBankKontonrTextBox
        '
        Me.FirmaBankKontonrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaBankKontonr", True))
        Me.FirmaBankKontonrTextBox.Location = New System.Drawing.Point(507, 318)
        Me.FirmaBankKontonrTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaBankKontonrTextBox.Name = "FirmaBankKontonrTextBox"
        Me.FirmaBankKontonrTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaBankKontonrTextBox.TabIndex = 25
        '
        'FirmaGiroKontoTextBox
        '
        Me.FirmaGiroKontoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaGiroKonto", True))
        Me.FirmaGiroKontoTextBox.Location = New System.Drawing.Point(157, 350)
        Me.FirmaGiroKontoTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaGiroKontoTextBox.Name = "FirmaGiroKontoTextBox"
        Me.FirmaGiroKontoTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaGiroKontoTextBox.TabIndex = 27
        '
        'FirmaSEnrTextBox
        '
        Me.FirmaSEnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaSEnr", True))
        Me.FirmaSEnrTextBox.Location = New System.Drawing.Point(157, 254)
        Me.FirmaSEnrTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaSEnrTextBox.Name = "FirmaSEnrTextBox"
        Me.FirmaSEnrTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaSEnrTextBox.TabIndex = 29
        '
        'FirmaFInummerTextBox
        '
        Me.FirmaFInummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "FirmaFInummer", True))
        Me.FirmaFInummerTextBox.Location = New System.Drawing.Point(507, 353)
        Me.FirmaFInummerTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirmaFInummerTextBox.Name = "FirmaFInummerTextBox"
        Me.FirmaFInummerTextBox.Size = New System.Drawing.Size(132, 22)
        Me.FirmaFInummerTextBox.TabIndex = 31
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CheckBoxShowResetBtn)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ButtonBilagPath)
        Me.GroupBox1.Controls.Add(Me.LabelBilagPath)
        Me.GroupBox1.Controls.Add(Me.cbMasterOverWritePlan)
        Me.GroupBox1.Controls.Add(Me.CheckBoxSettingShowPassengers)
        Me.GroupBox1.Controls.Add(Me.AutoLockDays)
        Me.GroupBox1.Controls.Add(Me.CheckBoxUdskrivKoreListe)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAutolock)
        Me.GroupBox1.Controls.Add(Me.CheckBoxUdvKoreListe)
        Me.GroupBox1.Controls.Add(Me.CheckBoxHideInaktive)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.GemKoreplanMaander)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbKalAntalDageFrem)
        Me.GroupBox1.Controls.Add(Me.cbAutoUpdateKalender)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 420)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(376, 436)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Indstillinger"
        '
        'CheckBoxShowResetBtn
        '
        Me.CheckBoxShowResetBtn.AutoSize = True
        Me.CheckBoxShowResetBtn.Location = New System.Drawing.Point(11, 353)
        Me.CheckBoxShowResetBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxShowResetBtn.Name = "CheckBoxShowResetBtn"
        Me.CheckBoxShowResetBtn.Size = New System.Drawing.Size(150, 21)
        Me.CheckBoxShowResetBtn.TabIndex = 47
        Me.CheckBoxShowResetBtn.Text = "Aktivér Reset-knap"
        Me.CheckBoxShowResetBtn.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 223)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 17)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Gem bilag i"
        '
        'ButtonBilagPath
        '
        Me.ButtonBilagPath.Location = New System.Drawing.Point(332, 234)
        Me.ButtonBilagPath.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonBilagPath.Name = "ButtonBilagPath"
        Me.ButtonBilagPath.Size = New System.Drawing.Size(31, 28)
        Me.ButtonBilagPath.TabIndex = 45
        Me.ButtonBilagPath.Text = "..."
        Me.ButtonBilagPath.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ButtonBilagPath.UseVisualStyleBackColor = True
        '
        'LabelBilagPath
        '
        Me.LabelBilagPath.ForeColor = System.Drawing.Color.Blue
        Me.LabelBilagPath.Location = New System.Drawing.Point(11, 241)
        Me.LabelBilagPath.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelBilagPath.Name = "LabelBilagPath"
        Me.LabelBilagPath.Size = New System.Drawing.Size(313, 21)
        Me.LabelBilagPath.TabIndex = 44
        Me.LabelBilagPath.Text = "Label10"
        '
        'cbMasterOverWritePlan
        '
        Me.cbMasterOverWritePlan.AutoSize = True
        Me.cbMasterOverWritePlan.Location = New System.Drawing.Point(11, 187)
        Me.cbMasterOverWritePlan.Margin = New System.Windows.Forms.Padding(4)
        Me.cbMasterOverWritePlan.Name = "cbMasterOverWritePlan"
        Me.cbMasterOverWritePlan.Size = New System.Drawing.Size(322, 21)
        Me.cbMasterOverWritePlan.TabIndex = 43
        Me.cbMasterOverWritePlan.Text = "Overskriv klargjorte ture ved flytning i Ugeplan"
        Me.cbMasterOverWritePlan.UseVisualStyleBackColor = True
        '
        'CheckBoxSettingShowPassengers
        '
        Me.CheckBoxSettingShowPassengers.AutoSize = True
        Me.CheckBoxSettingShowPassengers.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSettingShowPassengers.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxSettingShowPassengers.Name = "CheckBoxSettingShowPassengers"
        Me.CheckBoxSettingShowPassengers.Size = New System.Drawing.Size(286, 21)
        Me.CheckBoxSettingShowPassengers.TabIndex = 42
        Me.CheckBoxSettingShowPassengers.Text = "Vis passagerer i transportdokumentation"
        Me.CheckBoxSettingShowPassengers.UseVisualStyleBackColor = True
        Me.CheckBoxSettingShowPassengers.Visible = False
        '
        'AutoLockDays
        '
        Me.AutoLockDays.Location = New System.Drawing.Point(185, 380)
        Me.AutoLockDays.Margin = New System.Windows.Forms.Padding(4)
        Me.AutoLockDays.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.AutoLockDays.Name = "AutoLockDays"
        Me.AutoLockDays.Size = New System.Drawing.Size(52, 22)
        Me.AutoLockDays.TabIndex = 42
        '
        'CheckBoxUdskrivKoreListe
        '
        Me.CheckBoxUdskrivKoreListe.AutoSize = True
        Me.CheckBoxUdskrivKoreListe.Location = New System.Drawing.Point(11, 106)
        Me.CheckBoxUdskrivKoreListe.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxUdskrivKoreListe.Name = "CheckBoxUdskrivKoreListe"
        Me.CheckBoxUdskrivKoreListe.Size = New System.Drawing.Size(134, 21)
        Me.CheckBoxUdskrivKoreListe.TabIndex = 41
        Me.CheckBoxUdskrivKoreListe.Text = "Udskriv køreliste"
        Me.CheckBoxUdskrivKoreListe.UseVisualStyleBackColor = True
        '
        'CheckBoxAutolock
        '
        Me.CheckBoxAutolock.AutoSize = True
        Me.CheckBoxAutolock.Location = New System.Drawing.Point(11, 382)
        Me.CheckBoxAutolock.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxAutolock.Name = "CheckBoxAutolock"
        Me.CheckBoxAutolock.Size = New System.Drawing.Size(161, 21)
        Me.CheckBoxAutolock.TabIndex = 41
        Me.CheckBoxAutolock.Text = "AutoLock, dage frem"
        Me.CheckBoxAutolock.UseVisualStyleBackColor = True
        '
        'CheckBoxUdvKoreListe
        '
        Me.CheckBoxUdvKoreListe.AutoSize = True
        Me.CheckBoxUdvKoreListe.Location = New System.Drawing.Point(11, 78)
        Me.CheckBoxUdvKoreListe.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxUdvKoreListe.Name = "CheckBoxUdvKoreListe"
        Me.CheckBoxUdvKoreListe.Size = New System.Drawing.Size(187, 21)
        Me.CheckBoxUdvKoreListe.TabIndex = 8
        Me.CheckBoxUdvKoreListe.Text = "Anvend udvidet køreplan"
        Me.CheckBoxUdvKoreListe.UseVisualStyleBackColor = True
        '
        'CheckBoxHideInaktive
        '
        Me.CheckBoxHideInaktive.AutoSize = True
        Me.CheckBoxHideInaktive.Location = New System.Drawing.Point(11, 49)
        Me.CheckBoxHideInaktive.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxHideInaktive.Name = "CheckBoxHideInaktive"
        Me.CheckBoxHideInaktive.Size = New System.Drawing.Size(252, 21)
        Me.CheckBoxHideInaktive.TabIndex = 7
        Me.CheckBoxHideInaktive.Text = "Skjul inaktive passagerer i Ugeplan"
        Me.CheckBoxHideInaktive.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Location = New System.Drawing.Point(211, 20)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 17)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "måneder tilbage"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(7, 20)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 17)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Gem køreplan (3-24)"
        '
        'GemKoreplanMaander
        '
        Me.GemKoreplanMaander.Enabled = False
        Me.GemKoreplanMaander.Location = New System.Drawing.Point(145, 17)
        Me.GemKoreplanMaander.Margin = New System.Windows.Forms.Padding(4)
        Me.GemKoreplanMaander.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.GemKoreplanMaander.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.GemKoreplanMaander.Name = "GemKoreplanMaander"
        Me.GemKoreplanMaander.Size = New System.Drawing.Size(63, 22)
        Me.GemKoreplanMaander.TabIndex = 4
        Me.GemKoreplanMaander.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(189, 325)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "dage frem"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Location = New System.Drawing.Point(11, 325)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Opdatér køreplan "
        Me.Label1.Visible = False
        '
        'tbKalAntalDageFrem
        '
        Me.tbKalAntalDageFrem.Enabled = False
        Me.tbKalAntalDageFrem.Location = New System.Drawing.Point(141, 321)
        Me.tbKalAntalDageFrem.Margin = New System.Windows.Forms.Padding(4)
        Me.tbKalAntalDageFrem.Mask = "999"
        Me.tbKalAntalDageFrem.Name = "tbKalAntalDageFrem"
        Me.tbKalAntalDageFrem.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tbKalAntalDageFrem.Size = New System.Drawing.Size(39, 22)
        Me.tbKalAntalDageFrem.TabIndex = 1
        Me.tbKalAntalDageFrem.Visible = False
        '
        'cbAutoUpdateKalender
        '
        Me.cbAutoUpdateKalender.AutoSize = True
        Me.cbAutoUpdateKalender.Enabled = False
        Me.cbAutoUpdateKalender.Location = New System.Drawing.Point(11, 293)
        Me.cbAutoUpdateKalender.Margin = New System.Windows.Forms.Padding(4)
        Me.cbAutoUpdateKalender.Name = "cbAutoUpdateKalender"
        Me.cbAutoUpdateKalender.Size = New System.Drawing.Size(288, 21)
        Me.cbAutoUpdateKalender.TabIndex = 0
        Me.cbAutoUpdateKalender.Text = "Opdatér køreplan automatisk ved opstart"
        Me.cbAutoUpdateKalender.UseVisualStyleBackColor = True
        Me.cbAutoUpdateKalender.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(372, 153)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 17)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "1234 5678"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(213, 153)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "taxaplan@vendor.example"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(87, 153)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "www.vendor.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(87, 137)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "0000  Eksempelby"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(87, 121)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Eksempelvej 1"
        '
        'lbCopyRight
        '
        Me.lbCopyRight.AutoSize = True
        Me.lbCopyRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCopyRight.ForeColor = System.Drawing.Color.Maroon
        Me.lbCopyRight.Location = New System.Drawing.Point(11, 85)
        Me.lbCopyRight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCopyRight.Name = "lbCopyRight"
        Me.lbCopyRight.Size = New System.Drawing.Size(83, 17)
        Me.lbCopyRight.TabIndex = 9
        Me.lbCopyRight.Text = "lbCopyRight"
        '
        'lbCompany
        '
        Me.lbCompany.AutoSize = True
        Me.lbCompany.ForeColor = System.Drawing.Color.Maroon
        Me.lbCompany.Location = New System.Drawing.Point(87, 105)
        Me.lbCompany.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCompany.Name = "lbCompany"
        Me.lbCompany.Size = New System.Drawing.Size(78, 17)
        Me.lbCompany.TabIndex = 8
        Me.lbCompany.Text = "lbCompany"
        '
        'lbProduct
        '
        Me.lbProduct.AutoSize = True
        Me.lbProduct.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProduct.ForeColor = System.Drawing.Color.Maroon
        Me.lbProduct.Location = New System.Drawing.Point(141, 20)
        Me.lbProduct.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProduct.Name = "lbProduct"
        Me.lbProduct.Size = New System.Drawing.Size(141, 36)
        Me.lbProduct.TabIndex = 7
        Me.lbProduct.Text = "lbProduct"
        '
        'LbVersion
        '
        Me.LbVersion.AutoSize = True
        Me.LbVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbVersion.ForeColor = System.Drawing.Color.Maroon
        Me.LbVersion.Location = New System.Drawing.Point(144, 55)
        Me.LbVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LbVersion.Name = "LbVersion"
        Me.LbVersion.Size = New System.Drawing.Size(52, 17)
        Me.LbVersion.TabIndex = 4
        Me.LbVersion.Text = "Version"
        '
        'gbFirma
        '
        Me.gbFirma.Controls.Add(FirmaBankNavnLabel)
        Me.gbFirma.Controls.Add(FirmaNavnLabel)
        Me.gbFirma.Controls.Add(Me.FirmaBankNavnTextBox)
        Me.gbFirma.Controls.Add(Me.FirmaNavnTextBox)
        Me.gbFirma.Controls.Add(FirmaBankRegnrLabel)
        Me.gbFirma.Controls.Add(FirmaSEnrLabel)
        Me.gbFirma.Controls.Add(Me.FirmaBankRegnrTextBox)
        Me.gbFirma.Controls.Add(FirmaAdresse1Label)
        Me.gbFirma.Controls.Add(FirmaBankKontonrLabel)
        Me.gbFirma.Controls.Add(Me.FirmaWWWTextBox)
        Me.gbFirma.Controls.Add(Me.FirmaBankKontonrTextBox)
        Me.gbFirma.Controls.Add(Me.FirmaAdresse1TextBox)
        Me.gbFirma.Controls.Add(FirmaGiroKontoLabel)
        Me.gbFirma.Controls.Add(FirmaWWWLabel)
        Me.gbFirma.Controls.Add(Me.FirmaGiroKontoTextBox)
        Me.gbFirma.Controls.Add(FirmaAdresse2Label)
        Me.gbFirma.Controls.Add(FirmaFInummerLabel)
        Me.gbFirma.Controls.Add(Me.FirmaSEnrTextBox)
        Me.gbFirma.Controls.Add(Me.FirmaFInummerTextBox)
        Me.gbFirma.Controls.Add(Me.FirmaMail2TextBox)
        Me.gbFirma.Controls.Add(Me.FirmaAdresse2TextBox)
        Me.gbFirma.Controls.Add(Me.FirmaMail1TextBox)
        Me.gbFirma.Controls.Add(FirmaPostNrLabel)
        Me.gbFirma.Controls.Add(FirmaMail1Label)
        Me.gbFirma.Controls.Add(Me.FirmaPostNrTextBox)
        Me.gbFirma.Controls.Add(Me.FirmaFaxTextBox)
        Me.gbFirma.Controls.Add(FirmaTelefon1Label)
        Me.gbFirma.Controls.Add(FirmaFaxLabel)
        Me.gbFirma.Controls.Add(Me.FirmaTelefon1TextBox)
        Me.gbFirma.Controls.Add(Me.FirmaTelefon2TextBox)
        Me.gbFirma.Location = New System.Drawing.Point(16, 15)
        Me.gbFirma.Margin = New System.Windows.Forms.Padding(4)
        Me.gbFirma.Name = "gbFirma"
        Me.gbFirma.Padding = New System.Windows.Forms.Padding(4)
        Me.gbFirma.Size = New System.Drawing.Size(665, 398)
        Me.gbFirma.TabIndex = 3
        Me.gbFirma.TabStop = False
        Me.gbFirma.Text = "Firma"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lbCopyRight)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.lbProduct)
        Me.GroupBox2.Controls.Add(Me.LbVersion)
        Me.GroupBox2.Controls.Add(Me.lbCompany)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(689, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1125, 187)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.normeBexLogo
        Me.PictureBox2.InitialImage = My.Resources.Resources.normeBexLogo
        Me.PictureBox2.Location = New System.Drawing.Point(15, 20)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(119, 52)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.bordeauhvid_inv
        Me.PictureBox1.InitialImage = My.Resources.Resources.bordeauhvid_inv
        Me.PictureBox1.Location = New System.Drawing.Point(8, 105)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'ButtonOprydning
        '
        Me.ButtonOprydning.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOprydning.Location = New System.Drawing.Point(136, 59)
        Me.ButtonOprydning.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOprydning.Name = "ButtonOprydning"
        Me.ButtonOprydning.Size = New System.Drawing.Size(120, 28)
        Me.ButtonOprydning.TabIndex = 43
        Me.ButtonOprydning.Text = "Oprydning"
        Me.ButtonOprydning.UseVisualStyleBackColor = True
        Me.ButtonOprydning.Visible = False
        '
        'ShowTestID
        '
        Me.ShowTestID.AutoSize = True
        Me.ShowTestID.BackColor = System.Drawing.SystemColors.Control
        Me.ShowTestID.Location = New System.Drawing.Point(8, 23)
        Me.ShowTestID.Margin = New System.Windows.Forms.Padding(4)
        Me.ShowTestID.Name = "ShowTestID"
        Me.ShowTestID.Size = New System.Drawing.Size(233, 21)
        Me.ShowTestID.TabIndex = 41
        Me.ShowTestID.Text = "Vis Passager- og KoreturIdenter"
        Me.ShowTestID.UseVisualStyleBackColor = False
        '
        'btnGods
        '
        Me.btnGods.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGods.Location = New System.Drawing.Point(136, 23)
        Me.btnGods.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGods.Name = "btnGods"
        Me.btnGods.Size = New System.Drawing.Size(120, 28)
        Me.btnGods.TabIndex = 6
        Me.btnGods.Text = "&Gods"
        Me.btnGods.UseVisualStyleBackColor = True
        Me.btnGods.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnPostNumre)
        Me.GroupBox3.Controls.Add(Me.btnKommuner)
        Me.GroupBox3.Controls.Add(Me.btnGods)
        Me.GroupBox3.Location = New System.Drawing.Point(400, 420)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(281, 134)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Arkiver"
        '
        'btnPostNumre
        '
        Me.btnPostNumre.Location = New System.Drawing.Point(136, 95)
        Me.btnPostNumre.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPostNumre.Name = "btnPostNumre"
        Me.btnPostNumre.Size = New System.Drawing.Size(120, 28)
        Me.btnPostNumre.TabIndex = 8
        Me.btnPostNumre.Text = "&Postnumre"
        Me.btnPostNumre.UseVisualStyleBackColor = True
        '
        'btnKommuner
        '
        Me.btnKommuner.Location = New System.Drawing.Point(136, 59)
        Me.btnKommuner.Margin = New System.Windows.Forms.Padding(4)
        Me.btnKommuner.Name = "btnKommuner"
        Me.btnKommuner.Size = New System.Drawing.Size(120, 28)
        Me.btnKommuner.TabIndex = 7
        Me.btnKommuner.Text = "&Kommuner"
        Me.btnKommuner.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.FeriePlanDataGridView)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(15, 608)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(281, 23)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ferieplan"
        Me.GroupBox4.Visible = False
        '
        'FeriePlanDataGridView
        '
        Me.FeriePlanDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FeriePlanDataGridView.AutoGenerateColumns = False
        Me.FeriePlanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FeriePlanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1})
        Me.FeriePlanDataGridView.DataSource = Me.FeriePlanBindingSource
        Me.FeriePlanDataGridView.Location = New System.Drawing.Point(8, 23)
        Me.FeriePlanDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.FeriePlanDataGridView.Name = "FeriePlanDataGridView"
        Me.FeriePlanDataGridView.RowHeadersVisible = False
        Me.FeriePlanDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FeriePlanDataGridView.Size = New System.Drawing.Size(265, 0)
        Me.FeriePlanDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "StartDato"
        DataGridViewCellStyle1.Format = "d"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Startdato"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SlutDato"
        DataGridViewCellStyle2.Format = "d"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Slutdato"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'FeriePlanBindingSource
        '
        Me.FeriePlanBindingSource.DataMember = "FeriePlan"
        Me.FeriePlanBindingSource.DataSource = Me.DsFeriePlan
        '
        'DsFeriePlan
        '
        Me.DsFeriePlan.DataSetName = "dsFeriePlan"
        Me.DsFeriePlan.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonSatser
        '
        Me.ButtonSatser.Location = New System.Drawing.Point(136, 23)
        Me.ButtonSatser.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSatser.Name = "ButtonSatser"
        Me.ButtonSatser.Size = New System.Drawing.Size(120, 28)
        Me.ButtonSatser.TabIndex = 35
        Me.ButtonSatser.Text = "&Satser"
        Me.ButtonSatser.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonChauffører)
        Me.GroupBox5.Controls.Add(Me.ButtonVogne)
        Me.GroupBox5.Location = New System.Drawing.Point(400, 561)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(281, 110)
        Me.GroupBox5.TabIndex = 36
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ressourcer"
        '
        'ButtonChauffører
        '
        Me.ButtonChauffører.Location = New System.Drawing.Point(136, 59)
        Me.ButtonChauffører.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonChauffører.Name = "ButtonChauffører"
        Me.ButtonChauffører.Size = New System.Drawing.Size(120, 28)
        Me.ButtonChauffører.TabIndex = 1
        Me.ButtonChauffører.Text = "&Chauffører"
        Me.ButtonChauffører.UseVisualStyleBackColor = True
        '
        'ButtonVogne
        '
        Me.ButtonVogne.Location = New System.Drawing.Point(136, 23)
        Me.ButtonVogne.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonVogne.Name = "ButtonVogne"
        Me.ButtonVogne.Size = New System.Drawing.Size(120, 28)
        Me.ButtonVogne.TabIndex = 0
        Me.ButtonVogne.Text = "&Vogne"
        Me.ButtonVogne.UseVisualStyleBackColor = True
        '
        'UserDataGridView
        '
        Me.UserDataGridView.AllowUserToAddRows = False
        Me.UserDataGridView.AllowUserToDeleteRows = False
        Me.UserDataGridView.AllowUserToResizeRows = False
        Me.UserDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UserDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.UserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.Navn, Me.isChauffor, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.ProgVersion, Me.DataGridViewTextBoxColumn4})
        Me.UserDataGridView.DataSource = Me.UserBindingSource
        Me.UserDataGridView.Location = New System.Drawing.Point(90, 23)
        Me.UserDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.UserDataGridView.MultiSelect = False
        Me.UserDataGridView.Name = "UserDataGridView"
        Me.UserDataGridView.ReadOnly = True
        Me.UserDataGridView.RowHeadersVisible = False
        Me.UserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UserDataGridView.Size = New System.Drawing.Size(705, 440)
        Me.UserDataGridView.TabIndex = 37
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "UserNavn"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'Navn
        '
        Me.Navn.DataPropertyName = "Navn"
        Me.Navn.HeaderText = "Navn"
        Me.Navn.Name = "Navn"
        Me.Navn.ReadOnly = True
        Me.Navn.Width = 200
        '
        'isChauffor
        '
        Me.isChauffor.DataPropertyName = "isChauffor"
        Me.isChauffor.HeaderText = "Chauf."
        Me.isChauffor.Name = "isChauffor"
        Me.isChauffor.ReadOnly = True
        Me.isChauffor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.isChauffor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.isChauffor.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LoginTime"
        DataGridViewCellStyle4.Format = "g"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.HeaderText = "Låst"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LastLoginTime"
        DataGridViewCellStyle5.Format = "g"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn9.HeaderText = "Sidst logget på"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'ProgVersion
        '
        Me.ProgVersion.DataPropertyName = "ProgVersion"
        Me.ProgVersion.HeaderText = "Ver."
        Me.ProgVersion.Name = "ProgVersion"
        Me.ProgVersion.ReadOnly = True
        Me.ProgVersion.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "UserID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'UserBindingSource
        '
        Me.UserBindingSource.DataMember = "User"
        Me.UserBindingSource.DataSource = Me.DsFirma
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.ButtonUnLock)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.UserDataGridView)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Location = New System.Drawing.Point(689, 213)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(835, 643)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Brugere"
        '
        'ButtonUnLock
        '
        Me.ButtonUnLock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonUnLock.Location = New System.Drawing.Point(695, 483)
        Me.ButtonUnLock.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonUnLock.Name = "ButtonUnLock"
        Me.ButtonUnLock.Size = New System.Drawing.Size(100, 28)
        Me.ButtonUnLock.TabIndex = 38
        Me.ButtonUnLock.Text = "&Lås op"
        Me.ButtonUnLock.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.CheckBoxshowGPSdata)
        Me.GroupBox8.Controls.Add(Me.ShowTestID)
        Me.GroupBox8.Location = New System.Drawing.Point(90, 483)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(251, 108)
        Me.GroupBox8.TabIndex = 42
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Test-opsætninger"
        '
        'CheckBoxshowGPSdata
        '
        Me.CheckBoxshowGPSdata.AutoSize = True
        Me.CheckBoxshowGPSdata.Location = New System.Drawing.Point(8, 45)
        Me.CheckBoxshowGPSdata.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxshowGPSdata.Name = "CheckBoxshowGPSdata"
        Me.CheckBoxshowGPSdata.Size = New System.Drawing.Size(115, 21)
        Me.CheckBoxshowGPSdata.TabIndex = 42
        Me.CheckBoxshowGPSdata.Text = "Vis GPS-data"
        Me.CheckBoxshowGPSdata.UseVisualStyleBackColor = True
        '
        'ButtonOverenskomst
        '
        Me.ButtonOverenskomst.Location = New System.Drawing.Point(136, 59)
        Me.ButtonOverenskomst.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOverenskomst.Name = "ButtonOverenskomst"
        Me.ButtonOverenskomst.Size = New System.Drawing.Size(120, 28)
        Me.ButtonOverenskomst.TabIndex = 39
        Me.ButtonOverenskomst.Text = "&Overenskomst"
        Me.ButtonOverenskomst.UseVisualStyleBackColor = True
        '
        'ButtonVagtTyper
        '
        Me.ButtonVagtTyper.Location = New System.Drawing.Point(136, 95)
        Me.ButtonVagtTyper.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonVagtTyper.Name = "ButtonVagtTyper"
        Me.ButtonVagtTyper.Size = New System.Drawing.Size(120, 28)
        Me.ButtonVagtTyper.TabIndex = 40
        Me.ButtonVagtTyper.Text = "V&agttyper"
        Me.ButtonVagtTyper.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.ButtonSatser)
        Me.GroupBox7.Controls.Add(Me.ButtonVagtTyper)
        Me.GroupBox7.Controls.Add(Me.ButtonOverenskomst)
        Me.GroupBox7.Location = New System.Drawing.Point(400, 673)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(281, 183)
        Me.GroupBox7.TabIndex = 41
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Chaufføraflønning"
        '
        'FeriePlanTableAdapter
        '
        Me.FeriePlanTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FirmaTableAdapter = Me.FirmaTableAdapter
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsFirmaTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserTableAdapter = Nothing
        '
        'UserTableAdapter
        '
        Me.UserTableAdapter.ClearBeforeFill = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.ButtonOprydning)
        Me.GroupBox9.Controls.Add(Me.ButtonOprydKunde)
        Me.GroupBox9.Location = New System.Drawing.Point(349, 487)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(281, 104)
        Me.GroupBox9.TabIndex = 43
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Oprydning"
        '
        'ButtonOprydKunde
        '
        Me.ButtonOprydKunde.Location = New System.Drawing.Point(136, 23)
        Me.ButtonOprydKunde.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOprydKunde.Name = "ButtonOprydKunde"
        Me.ButtonOprydKunde.Size = New System.Drawing.Size(120, 28)
        Me.ButtonOprydKunde.TabIndex = 0
        Me.ButtonOprydKunde.Text = "K&undekartotek"
        Me.ButtonOprydKunde.UseVisualStyleBackColor = True
        '
        'formcalvaNexSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1540, 966)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gbFirma)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formcalvaNexSettings"
        Me.ShowInTaskbar = False
        Me.Text = "Opsætning"
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AutoLockDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GemKoreplanMaander, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFirma.ResumeLayout(False)
        Me.gbFirma.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.FeriePlanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeriePlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFeriePlan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.UserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsFirma As calvaNex.dsFirma
    Friend WithEvents FirmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmaTableAdapter As calvaNex.dsFirmaTableAdapters.FirmaTableAdapter
    Friend WithEvents TableAdapterManager As calvaNex.dsFirmaTableAdapters.TableAdapterManager
    Friend WithEvents FirmaNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaAdresse1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaAdresse2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaPostNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaTelefon1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaTelefon2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaFaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaMail1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaMail2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaWWWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaBankNavnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaBankRegnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaBankKontonrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaGiroKontoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaSEnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaFInummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbKalAntalDageFrem As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbAutoUpdateKalender As System.Windows.Forms.CheckBox
    Friend WithEvents LbVersion As System.Windows.Forms.Label
    Friend WithEvents lbCopyRight As System.Windows.Forms.Label
    Friend WithEvents lbCompany As System.Windows.Forms.Label
    Friend WithEvents lbProduct As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents gbFirma As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGods As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GemKoreplanMaander As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnKommuner As System.Windows.Forms.Button
    Friend WithEvents btnPostNumre As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DsFeriePlan As calvaNex.dsFeriePlan
    Friend WithEvents FeriePlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FeriePlanTableAdapter As calvaNex.dsFeriePlanTableAdapters.FeriePlanTableAdapter
    Friend WithEvents FeriePlanDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonSatser As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonChauffører As System.Windows.Forms.Button
    Friend WithEvents ButtonVogne As System.Windows.Forms.Button
    Friend WithEvents UserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserTableAdapter As calvaNex.dsFirmaTableAdapters.UserTableAdapter
    Friend WithEvents UserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonUnLock As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Navn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents isChauffor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgVersion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxHideInaktive As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOverenskomst As System.Windows.Forms.Button
    Friend WithEvents ButtonVagtTyper As System.Windows.Forms.Button
    Friend WithEvents CheckBoxUdvKoreListe As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUdskrivKoreListe As System.Windows.Forms.CheckBox
    Friend WithEvents AutoLockDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxAutolock As System.Windows.Forms.CheckBox
    Friend WithEvents ShowTestID As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSettingShowPassengers As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOprydning As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cbMasterOverWritePlan As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonBilagPath As System.Windows.Forms.Button
    Friend WithEvents LabelBilagPath As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SetBilagPath As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxshowGPSdata As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxShowResetBtn As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonOprydKunde As System.Windows.Forms.Button

End Class
