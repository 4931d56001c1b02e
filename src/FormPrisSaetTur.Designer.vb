<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPrisSaetTur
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
    Dim PrisLabel As System.Windows.Forms.Label
    Dim FakturaSatsLabel As System.Windows.Forms.Label
    Dim RekvirentIdentLabel As System.Windows.Forms.Label
    Dim PrisKodeLabel As System.Windows.Forms.Label
    Me.ButtonGem = New System.Windows.Forms.Button()
    Me.ButtonFortryd = New System.Windows.Forms.Button()
    Me.PrisTextBox = New System.Windows.Forms.TextBox()
    Me.KoreTurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsPrisSaetTur = New calvaNex.dsPrisSaetTur()
    Me.TurLabel = New System.Windows.Forms.Label()
    Me.FakturaSatsComboBox = New System.Windows.Forms.ComboBox()
    Me.SatserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.StatusLabel1 = New System.Windows.Forms.Label()
    Me.KoreTurTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.KoreTurTableAdapter()
    Me.TableAdapterManager = New calvaNex.dsPrisSaetTurTableAdapters.TableAdapterManager()
    Me.RekvirentIdentComboBox = New System.Windows.Forms.ComboBox()
    Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.RekvirentTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.RekvirentTableAdapter()
    Me.PrisKodeComboBox = New System.Windows.Forms.ComboBox()
    Me.PrisKodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrisKodeTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.PrisKodeTableAdapter()
    Me.SatserTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.SatserTableAdapter()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.TextBoxTimer = New System.Windows.Forms.TextBox()
    Me.TextBoxFlexBruger = New System.Windows.Forms.TextBox()
    Me.TextBoxFlex = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.TextBoxKm = New System.Windows.Forms.TextBox()
    Me.TextBoxKontant = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ComboBoxPrisType = New System.Windows.Forms.ComboBox()
    Me.PrisTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrisKodeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.SatserBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrisTypeTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.PrisTypeTableAdapter()
    Me.ComboBoxVogne = New System.Windows.Forms.ComboBox()
    Me.VogneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsPrisSaetTur1 = New calvaNex.dsPrisSaetTur()
    Me.ComboBoxChauffører = New System.Windows.Forms.ComboBox()
    Me.ChaufforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.DsPrisSaetTur1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.VogneTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.VogneTableAdapter()
    Me.ChaufforTableAdapter = New calvaNex.dsPrisSaetTurTableAdapters.ChaufforTableAdapter()
    PrisLabel = New System.Windows.Forms.Label()
    FakturaSatsLabel = New System.Windows.Forms.Label()
    RekvirentIdentLabel = New System.Windows.Forms.Label()
    PrisKodeLabel = New System.Windows.Forms.Label()
    CType(Me.KoreTurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsPrisSaetTur, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SatserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrisKodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    CType(Me.PrisTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrisKodeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SatserBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VogneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsPrisSaetTur1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsPrisSaetTur1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PrisLabel
    '
    PrisLabel.AutoSize = True
    PrisLabel.Location = New System.Drawing.Point(95, 103)
    PrisLabel.Name = "PrisLabel"
    PrisLabel.Size = New System.Drawing.Size(24, 13)
    PrisLabel.TabIndex = 6
    PrisLabel.Text = "Pris"
    '
    'FakturaSatsLabel
    '
    FakturaSatsLabel.AutoSize = True
    FakturaSatsLabel.Location = New System.Drawing.Point(95, 76)
    FakturaSatsLabel.Name = "FakturaSatsLabel"
    FakturaSatsLabel.Size = New System.Drawing.Size(28, 13)
    FakturaSatsLabel.TabIndex = 20
    FakturaSatsLabel.Text = "Sats"
    '
    'RekvirentIdentLabel
    '
    RekvirentIdentLabel.AutoSize = True
    RekvirentIdentLabel.Location = New System.Drawing.Point(6, 22)
    RekvirentIdentLabel.Name = "RekvirentIdentLabel"
    RekvirentIdentLabel.Size = New System.Drawing.Size(53, 13)
    RekvirentIdentLabel.TabIndex = 23
    RekvirentIdentLabel.Text = "Rekvirent"
    '
    'PrisKodeLabel
    '
    PrisKodeLabel.AutoSize = True
    PrisKodeLabel.Location = New System.Drawing.Point(6, 49)
    PrisKodeLabel.Name = "PrisKodeLabel"
    PrisKodeLabel.Size = New System.Drawing.Size(48, 13)
    PrisKodeLabel.TabIndex = 24
    PrisKodeLabel.Text = "Priskode"
    '
    'ButtonGem
    '
    Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonGem.Location = New System.Drawing.Point(637, 306)
    Me.ButtonGem.Name = "ButtonGem"
    Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
    Me.ButtonGem.TabIndex = 0
    Me.ButtonGem.Text = "&Gem"
    Me.ButtonGem.UseVisualStyleBackColor = True
    '
    'ButtonFortryd
    '
    Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonFortryd.Location = New System.Drawing.Point(718, 306)
    Me.ButtonFortryd.Name = "ButtonFortryd"
    Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
    Me.ButtonFortryd.TabIndex = 1
    Me.ButtonFortryd.Text = "&Fortryd"
    Me.ButtonFortryd.UseVisualStyleBackColor = True
    '
    'PrisTextBox
    '
    Me.PrisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "Pris", True))
    Me.PrisTextBox.Location = New System.Drawing.Point(129, 100)
    Me.PrisTextBox.Name = "PrisTextBox"
    Me.PrisTextBox.Size = New System.Drawing.Size(121, 20)
    Me.PrisTextBox.TabIndex = 7
    '
    'KoreTurBindingSource
    '
    Me.KoreTurBindingSource.DataMember = "KoreTur"
    Me.KoreTurBindingSource.DataSource = Me.DsPrisSaetTur
    '
    'DsPrisSaetTur
    '
    Me.DsPrisSaetTur.DataSetName = "dsPrisSaetTur"
    Me.DsPrisSaetTur.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'TurLabel
    '
    Me.TurLabel.AutoSize = True
    Me.TurLabel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.TurLabel.Location = New System.Drawing.Point(12, 18)
    Me.TurLabel.Name = "TurLabel"
    Me.TurLabel.Size = New System.Drawing.Size(23, 13)
    Me.TurLabel.TabIndex = 13
    Me.TurLabel.Text = "Tur"
    '
    'FakturaSatsComboBox
    '
    Me.FakturaSatsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.FakturaSatsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.FakturaSatsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KoreTurBindingSource, "FakturaSats", True))
    Me.FakturaSatsComboBox.DataSource = Me.SatserBindingSource
    Me.FakturaSatsComboBox.DisplayMember = "Satstype"
    Me.FakturaSatsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.FakturaSatsComboBox.FormattingEnabled = True
    Me.FakturaSatsComboBox.Location = New System.Drawing.Point(129, 73)
    Me.FakturaSatsComboBox.MaxDropDownItems = 24
    Me.FakturaSatsComboBox.Name = "FakturaSatsComboBox"
    Me.FakturaSatsComboBox.Size = New System.Drawing.Size(229, 21)
    Me.FakturaSatsComboBox.TabIndex = 21
    Me.FakturaSatsComboBox.ValueMember = "SatsTypeID"
    '
    'SatserBindingSource
    '
    Me.SatserBindingSource.DataMember = "Satser"
    Me.SatserBindingSource.DataSource = Me.DsPrisSaetTur
    '
    'StatusLabel1
    '
    Me.StatusLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.StatusLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "Status", True))
    Me.StatusLabel1.ForeColor = System.Drawing.Color.Red
    Me.StatusLabel1.Location = New System.Drawing.Point(672, 18)
    Me.StatusLabel1.Name = "StatusLabel1"
    Me.StatusLabel1.Size = New System.Drawing.Size(121, 16)
    Me.StatusLabel1.TabIndex = 23
    Me.StatusLabel1.Text = "Label1"
    Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'KoreTurTableAdapter
    '
    Me.KoreTurTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.Connection = Nothing
    Me.TableAdapterManager.UpdateOrder = calvaNex.dsPrisSaetTurTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'RekvirentIdentComboBox
    '
    Me.RekvirentIdentComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.RekvirentIdentComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.RekvirentIdentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KoreTurBindingSource, "RekvirentIdent", True))
    Me.RekvirentIdentComboBox.DataSource = Me.RekvirentBindingSource
    Me.RekvirentIdentComboBox.DisplayMember = "RekvirentNavn"
    Me.RekvirentIdentComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.RekvirentIdentComboBox.FormattingEnabled = True
    Me.RekvirentIdentComboBox.Location = New System.Drawing.Point(98, 19)
    Me.RekvirentIdentComboBox.MaxDropDownItems = 32
    Me.RekvirentIdentComboBox.Name = "RekvirentIdentComboBox"
    Me.RekvirentIdentComboBox.Size = New System.Drawing.Size(260, 21)
    Me.RekvirentIdentComboBox.TabIndex = 24
    Me.RekvirentIdentComboBox.ValueMember = "RekvirentID"
    '
    'RekvirentBindingSource
    '
    Me.RekvirentBindingSource.DataMember = "Rekvirent"
    Me.RekvirentBindingSource.DataSource = Me.DsPrisSaetTur
    '
    'RekvirentTableAdapter
    '
    Me.RekvirentTableAdapter.ClearBeforeFill = True
    '
    'PrisKodeComboBox
    '
    Me.PrisKodeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.PrisKodeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.PrisKodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KoreTurBindingSource, "PrisKode", True))
    Me.PrisKodeComboBox.DataSource = Me.PrisKodeBindingSource
    Me.PrisKodeComboBox.DisplayMember = "PrisKode"
    Me.PrisKodeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.PrisKodeComboBox.FormattingEnabled = True
    Me.PrisKodeComboBox.Location = New System.Drawing.Point(98, 46)
    Me.PrisKodeComboBox.MaxDropDownItems = 24
    Me.PrisKodeComboBox.Name = "PrisKodeComboBox"
    Me.PrisKodeComboBox.Size = New System.Drawing.Size(260, 21)
    Me.PrisKodeComboBox.TabIndex = 25
    Me.PrisKodeComboBox.ValueMember = "PrisKodeID"
    '
    'PrisKodeBindingSource
    '
    Me.PrisKodeBindingSource.DataMember = "PrisKode"
    Me.PrisKodeBindingSource.DataSource = Me.DsPrisSaetTur
    '
    'PrisKodeTableAdapter
    '
    Me.PrisKodeTableAdapter.ClearBeforeFill = True
    '
    'SatserTableAdapter
    '
    Me.SatserTableAdapter.ClearBeforeFill = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.RekvirentIdentComboBox)
    Me.GroupBox1.Controls.Add(Me.FakturaSatsComboBox)
    Me.GroupBox1.Controls.Add(RekvirentIdentLabel)
    Me.GroupBox1.Controls.Add(Me.PrisKodeComboBox)
    Me.GroupBox1.Controls.Add(PrisKodeLabel)
    Me.GroupBox1.Controls.Add(PrisLabel)
    Me.GroupBox1.Controls.Add(Me.PrisTextBox)
    Me.GroupBox1.Controls.Add(FakturaSatsLabel)
    Me.GroupBox1.Location = New System.Drawing.Point(12, 76)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(368, 215)
    Me.GroupBox1.TabIndex = 26
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Fakturabilag"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.Label5)
    Me.GroupBox2.Controls.Add(Me.TextBoxTimer)
    Me.GroupBox2.Controls.Add(Me.TextBoxFlexBruger)
    Me.GroupBox2.Controls.Add(Me.TextBoxFlex)
    Me.GroupBox2.Controls.Add(Me.Label4)
    Me.GroupBox2.Controls.Add(Me.TextBoxKm)
    Me.GroupBox2.Controls.Add(Me.TextBoxKontant)
    Me.GroupBox2.Controls.Add(Me.Label3)
    Me.GroupBox2.Controls.Add(Me.Label2)
    Me.GroupBox2.Controls.Add(Me.Label1)
    Me.GroupBox2.Controls.Add(Me.ComboBoxPrisType)
    Me.GroupBox2.Location = New System.Drawing.Point(386, 76)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(406, 215)
    Me.GroupBox2.TabIndex = 27
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "Indberetning"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(6, 180)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(33, 13)
    Me.Label5.TabIndex = 11
    Me.Label5.Text = "Timer"
    '
    'TextBoxTimer
    '
    Me.TextBoxTimer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "BeregnetTid", True))
    Me.TextBoxTimer.Location = New System.Drawing.Point(128, 177)
    Me.TextBoxTimer.Name = "TextBoxTimer"
    Me.TextBoxTimer.Size = New System.Drawing.Size(82, 20)
    Me.TextBoxTimer.TabIndex = 10
    '
    'TextBoxFlexBruger
    '
    Me.TextBoxFlexBruger.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "chFlexBrugerBetaling", True))
    Me.TextBoxFlexBruger.Location = New System.Drawing.Point(128, 126)
    Me.TextBoxFlexBruger.Name = "TextBoxFlexBruger"
    Me.TextBoxFlexBruger.Size = New System.Drawing.Size(82, 20)
    Me.TextBoxFlexBruger.TabIndex = 9
    '
    'TextBoxFlex
    '
    Me.TextBoxFlex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "chFlex", True))
    Me.TextBoxFlex.Location = New System.Drawing.Point(128, 100)
    Me.TextBoxFlex.Name = "TextBoxFlex"
    Me.TextBoxFlex.Size = New System.Drawing.Size(82, 20)
    Me.TextBoxFlex.TabIndex = 8
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(6, 22)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(25, 13)
    Me.Label4.TabIndex = 7
    Me.Label4.Text = "Km."
    '
    'TextBoxKm
    '
    Me.TextBoxKm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "chDistance", True))
    Me.TextBoxKm.Location = New System.Drawing.Point(128, 19)
    Me.TextBoxKm.Name = "TextBoxKm"
    Me.TextBoxKm.Size = New System.Drawing.Size(82, 20)
    Me.TextBoxKm.TabIndex = 6
    '
    'TextBoxKontant
    '
    Me.TextBoxKontant.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "chPris", True))
    Me.TextBoxKontant.Location = New System.Drawing.Point(128, 46)
    Me.TextBoxKontant.Name = "TextBoxKontant"
    Me.TextBoxKontant.Size = New System.Drawing.Size(82, 20)
    Me.TextBoxKontant.TabIndex = 5
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(6, 129)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(101, 13)
    Me.Label3.TabIndex = 4
    Me.Label3.Text = "heraf brugerbetaling"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(5, 103)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(26, 13)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Flex"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(6, 49)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(44, 13)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Kontant"
    '
    'ComboBoxPrisType
    '
    Me.ComboBoxPrisType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.ComboBoxPrisType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.ComboBoxPrisType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KoreTurBindingSource, "chPrisType", True))
    Me.ComboBoxPrisType.DataSource = Me.PrisTypeBindingSource
    Me.ComboBoxPrisType.DisplayMember = "chPrisType"
    Me.ComboBoxPrisType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBoxPrisType.FormattingEnabled = True
    Me.ComboBoxPrisType.Location = New System.Drawing.Point(216, 46)
    Me.ComboBoxPrisType.MaxDropDownItems = 24
    Me.ComboBoxPrisType.Name = "ComboBoxPrisType"
    Me.ComboBoxPrisType.Size = New System.Drawing.Size(177, 21)
    Me.ComboBoxPrisType.TabIndex = 0
    Me.ComboBoxPrisType.ValueMember = "chPrisTypeID"
    '
    'PrisTypeBindingSource
    '
    Me.PrisTypeBindingSource.DataMember = "PrisType"
    Me.PrisTypeBindingSource.DataSource = Me.DsPrisSaetTur
    '
    'PrisKodeBindingSource1
    '
    Me.PrisKodeBindingSource1.DataMember = "PrisKode"
    Me.PrisKodeBindingSource1.DataSource = Me.DsPrisSaetTur
    '
    'SatserBindingSource1
    '
    Me.SatserBindingSource1.DataMember = "Satser"
    Me.SatserBindingSource1.DataSource = Me.DsPrisSaetTur
    '
    'PrisTypeTableAdapter
    '
    Me.PrisTypeTableAdapter.ClearBeforeFill = True
    '
    'ComboBoxVogne
    '
    Me.ComboBoxVogne.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KoreTurBindingSource, "Vogn", True))
    Me.ComboBoxVogne.DataSource = Me.VogneBindingSource
    Me.ComboBoxVogne.DisplayMember = "Vogn"
    Me.ComboBoxVogne.FormattingEnabled = True
    Me.ComboBoxVogne.Location = New System.Drawing.Point(47, 45)
    Me.ComboBoxVogne.Name = "ComboBoxVogne"
    Me.ComboBoxVogne.Size = New System.Drawing.Size(245, 21)
    Me.ComboBoxVogne.TabIndex = 28
    Me.ComboBoxVogne.ValueMember = "VognID"
    '
    'VogneBindingSource
    '
    Me.VogneBindingSource.DataMember = "Vogne"
    Me.VogneBindingSource.DataSource = Me.DsPrisSaetTur1
    '
    'DsPrisSaetTur1
    '
    Me.DsPrisSaetTur1.DataSetName = "dsPrisSaetTur"
    Me.DsPrisSaetTur1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'ComboBoxChauffører
    '
    Me.ComboBoxChauffører.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KoreTurBindingSource, "Chauffor", True))
    Me.ComboBoxChauffører.DataSource = Me.ChaufforBindingSource
    Me.ComboBoxChauffører.DisplayMember = "ChaufforNavn"
    Me.ComboBoxChauffører.FormattingEnabled = True
    Me.ComboBoxChauffører.Location = New System.Drawing.Point(436, 45)
    Me.ComboBoxChauffører.Name = "ComboBoxChauffører"
    Me.ComboBoxChauffører.Size = New System.Drawing.Size(245, 21)
    Me.ComboBoxChauffører.TabIndex = 29
    Me.ComboBoxChauffører.ValueMember = "ChaufforID"
    '
    'ChaufforBindingSource
    '
    Me.ChaufforBindingSource.DataMember = "Chauffor"
    Me.ChaufforBindingSource.DataSource = Me.DsPrisSaetTur1
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(9, 48)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(32, 13)
    Me.Label6.TabIndex = 30
    Me.Label6.Text = "Vogn"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(383, 48)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(47, 13)
    Me.Label7.TabIndex = 31
    Me.Label7.Text = "Chauffør"
    '
    'DsPrisSaetTur1BindingSource
    '
    Me.DsPrisSaetTur1BindingSource.DataSource = Me.DsPrisSaetTur1
    Me.DsPrisSaetTur1BindingSource.Position = 0
    '
    'VogneTableAdapter
    '
    Me.VogneTableAdapter.ClearBeforeFill = True
    '
    'ChaufforTableAdapter
    '
    Me.ChaufforTableAdapter.ClearBeforeFill = True
    '
    'FormPrisSaetTur
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(805, 341)
    Me.ControlBox = False
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.ComboBoxChauffører)
    Me.Controls.Add(Me.ComboBoxVogne)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.TurLabel)
    Me.Controls.Add(Me.StatusLabel1)
    Me.Controls.Add(Me.ButtonFortryd)
    Me.Controls.Add(Me.ButtonGem)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Name = "FormPrisSaetTur"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Redigér tur"
    CType(Me.KoreTurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsPrisSaetTur, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SatserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrisKodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    CType(Me.PrisTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrisKodeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SatserBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.VogneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsPrisSaetTur1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ChaufforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsPrisSaetTur1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ButtonGem As System.Windows.Forms.Button
  Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
  Friend WithEvents DsPrisSaetTur As calvaNex.dsPrisSaetTur
  Friend WithEvents KoreTurBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents KoreTurTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.KoreTurTableAdapter
  Friend WithEvents PrisTextBox As System.Windows.Forms.TextBox
  Friend WithEvents TurLabel As System.Windows.Forms.Label
  Friend WithEvents FakturaSatsComboBox As System.Windows.Forms.ComboBox
  Friend WithEvents StatusLabel1 As System.Windows.Forms.Label
  Friend WithEvents TableAdapterManager As calvaNex.dsPrisSaetTurTableAdapters.TableAdapterManager
  Friend WithEvents RekvirentIdentComboBox As System.Windows.Forms.ComboBox
  Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents RekvirentTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.RekvirentTableAdapter
  Friend WithEvents PrisKodeComboBox As System.Windows.Forms.ComboBox
  Friend WithEvents PrisKodeBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents PrisKodeTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.PrisKodeTableAdapter
  Friend WithEvents SatserBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents SatserTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.SatserTableAdapter
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents ComboBoxPrisType As System.Windows.Forms.ComboBox
  Friend WithEvents TextBoxKontant As System.Windows.Forms.TextBox
  Friend WithEvents SatserBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents PrisKodeBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents TextBoxKm As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents TextBoxTimer As System.Windows.Forms.TextBox
  Friend WithEvents TextBoxFlexBruger As System.Windows.Forms.TextBox
  Friend WithEvents TextBoxFlex As System.Windows.Forms.TextBox
  Friend WithEvents PrisTypeBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents PrisTypeTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.PrisTypeTableAdapter
  Friend WithEvents ComboBoxVogne As System.Windows.Forms.ComboBox
  Friend WithEvents DsPrisSaetTur1BindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DsPrisSaetTur1 As calvaNex.dsPrisSaetTur
  Friend WithEvents ComboBoxChauffører As System.Windows.Forms.ComboBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents VogneBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents VogneTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.VogneTableAdapter
  Friend WithEvents ChaufforBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents ChaufforTableAdapter As calvaNex.dsPrisSaetTurTableAdapters.ChaufforTableAdapter
End Class
