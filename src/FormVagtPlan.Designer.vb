<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVagtPlan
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
        Dim UserNavnLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim ChaufforNavnLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MasterVagtPlanDataGridView = New System.Windows.Forms.DataGridView()
        Me.Vogn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vogntype = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.VognTyperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VagtPlan = New calvaNex.VagtPlan()
        Me.ChaufforNavn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartTid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VagtTekst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VognID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterVagtPlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonUdrulVagtPlan = New System.Windows.Forms.Button()
        Me.ButtonOpretVagt = New System.Windows.Forms.Button()
        Me.ButtonRedigerVagt = New System.Windows.Forms.Button()
        Me.ButtonSletVagt = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonLuk = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PasswordLabel2 = New System.Windows.Forms.Label()
        Me.MobilVogneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserNavnLabel2 = New System.Windows.Forms.Label()
        Me.ButtonMobilPassword = New System.Windows.Forms.Button()
        Me.ButtonAfmeldMobil = New System.Windows.Forms.Button()
        Me.ButtonTilslutMobil = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonFrigorVogn = New System.Windows.Forms.Button()
        Me.ChaufforNavnLabel1 = New System.Windows.Forms.Label()
        Me.MasterVagtPlanTableAdapter = New calvaNex.VagtPlanTableAdapters.MasterVagtPlanTableAdapter()
        Me.MobilVogneTableAdapter = New calvaNex.VagtPlanTableAdapters.mobilVogneTableAdapter()
        Me.TableAdapterManager = New calvaNex.VagtPlanTableAdapters.TableAdapterManager()
        Me.VognTyperTableAdapter = New calvaNex.VagtPlanTableAdapters.VognTyperTableAdapter()
        UserNavnLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        ChaufforNavnLabel = New System.Windows.Forms.Label()
        CType(Me.MasterVagtPlanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VognTyperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VagtPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterVagtPlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MobilVogneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'UserNavnLabel
        '
        UserNavnLabel.AutoSize = True
        UserNavnLabel.Location = New System.Drawing.Point(15, 22)
        UserNavnLabel.Name = "UserNavnLabel"
        UserNavnLabel.Size = New System.Drawing.Size(62, 13)
        UserNavnLabel.TabIndex = 0
        UserNavnLabel.Text = "Brugernavn"
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(15, 48)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(53, 13)
        PasswordLabel.TabIndex = 2
        PasswordLabel.Text = "Password"
        '
        'ChaufforNavnLabel
        '
        ChaufforNavnLabel.AutoSize = True
        ChaufforNavnLabel.Location = New System.Drawing.Point(15, 19)
        ChaufforNavnLabel.Name = "ChaufforNavnLabel"
        ChaufforNavnLabel.Size = New System.Drawing.Size(47, 13)
        ChaufforNavnLabel.TabIndex = 0
        ChaufforNavnLabel.Text = "Chauffør"
        '
        'MasterVagtPlanDataGridView
        '
        Me.MasterVagtPlanDataGridView.AllowUserToAddRows = False
        Me.MasterVagtPlanDataGridView.AllowUserToDeleteRows = False
        Me.MasterVagtPlanDataGridView.AllowUserToResizeRows = False
        Me.MasterVagtPlanDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasterVagtPlanDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MasterVagtPlanDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MasterVagtPlanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterVagtPlanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Vogn, Me.Vogntype, Me.ChaufforNavn, Me.StartTid, Me.VagtTekst, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn1, Me.VognID})
        Me.MasterVagtPlanDataGridView.DataSource = Me.MasterVagtPlanBindingSource
        Me.MasterVagtPlanDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.MasterVagtPlanDataGridView.MultiSelect = False
        Me.MasterVagtPlanDataGridView.Name = "MasterVagtPlanDataGridView"
        Me.MasterVagtPlanDataGridView.RowHeadersVisible = False
        Me.MasterVagtPlanDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MasterVagtPlanDataGridView.Size = New System.Drawing.Size(420, 353)
        Me.MasterVagtPlanDataGridView.TabIndex = 1
        '
        'Vogn
        '
        Me.Vogn.DataPropertyName = "Vogn"
        Me.Vogn.HeaderText = "Vogn"
        Me.Vogn.Name = "Vogn"
        Me.Vogn.ReadOnly = True
        Me.Vogn.Width = 400
        '
        'Vogntype
        '
        Me.Vogntype.DataPropertyName = "Vogntype"
        Me.Vogntype.DataSource = Me.VognTyperBindingSource
        Me.Vogntype.DisplayMember = "Vogntype"
        Me.Vogntype.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Vogntype.HeaderText = "Vogntype"
        Me.Vogntype.Name = "Vogntype"
        Me.Vogntype.ReadOnly = True
        Me.Vogntype.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Vogntype.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Vogntype.ValueMember = "VognTypeID"
        Me.Vogntype.Visible = False
        '
        'VognTyperBindingSource
        '
        Me.VognTyperBindingSource.DataMember = "VognTyper"
        Me.VognTyperBindingSource.DataSource = Me.VagtPlan
        '
        'VagtPlan
        '
        Me.VagtPlan.DataSetName = "VagtPlan"
        Me.VagtPlan.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChaufforNavn
        '
        Me.ChaufforNavn.DataPropertyName = "ChaufforNavn"
        Me.ChaufforNavn.HeaderText = "Chauffør"
        Me.ChaufforNavn.Name = "ChaufforNavn"
        Me.ChaufforNavn.ReadOnly = True
        Me.ChaufforNavn.Visible = False
        Me.ChaufforNavn.Width = 200
        '
        'StartTid
        '
        Me.StartTid.DataPropertyName = "StartTid"
        Me.StartTid.HeaderText = "Starttid"
        Me.StartTid.Name = "StartTid"
        Me.StartTid.ReadOnly = True
        Me.StartTid.Visible = False
        Me.StartTid.Width = 60
        '
        'VagtTekst
        '
        Me.VagtTekst.DataPropertyName = "VagtTekst"
        Me.VagtTekst.HeaderText = "Tekst"
        Me.VagtTekst.Name = "VagtTekst"
        Me.VagtTekst.ReadOnly = True
        Me.VagtTekst.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "VagtDato"
        Me.DataGridViewTextBoxColumn5.HeaderText = "VagtDato"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "AjourDato"
        Me.DataGridViewTextBoxColumn6.HeaderText = "AjourDato"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VagtID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "VagtID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'VognID
        '
        Me.VognID.DataPropertyName = "VognID"
        Me.VognID.HeaderText = "VognID"
        Me.VognID.Name = "VognID"
        Me.VognID.ReadOnly = True
        Me.VognID.Visible = False
        '
        'MasterVagtPlanBindingSource
        '
        Me.MasterVagtPlanBindingSource.DataMember = "MasterVagtPlan"
        Me.MasterVagtPlanBindingSource.DataSource = Me.VagtPlan
        '
        'ButtonUdrulVagtPlan
        '
        Me.ButtonUdrulVagtPlan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonUdrulVagtPlan.Location = New System.Drawing.Point(6, 378)
        Me.ButtonUdrulVagtPlan.Name = "ButtonUdrulVagtPlan"
        Me.ButtonUdrulVagtPlan.Size = New System.Drawing.Size(75, 23)
        Me.ButtonUdrulVagtPlan.TabIndex = 4
        Me.ButtonUdrulVagtPlan.Text = "Udrul"
        Me.ButtonUdrulVagtPlan.UseVisualStyleBackColor = True
        Me.ButtonUdrulVagtPlan.Visible = False
        '
        'ButtonOpretVagt
        '
        Me.ButtonOpretVagt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpretVagt.Location = New System.Drawing.Point(189, 378)
        Me.ButtonOpretVagt.Name = "ButtonOpretVagt"
        Me.ButtonOpretVagt.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOpretVagt.TabIndex = 6
        Me.ButtonOpretVagt.Text = "&Ny vogn"
        Me.ButtonOpretVagt.UseVisualStyleBackColor = True
        '
        'ButtonRedigerVagt
        '
        Me.ButtonRedigerVagt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerVagt.Location = New System.Drawing.Point(270, 378)
        Me.ButtonRedigerVagt.Name = "ButtonRedigerVagt"
        Me.ButtonRedigerVagt.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerVagt.TabIndex = 7
        Me.ButtonRedigerVagt.Text = "&Omdøb"
        Me.ButtonRedigerVagt.UseVisualStyleBackColor = True
        '
        'ButtonSletVagt
        '
        Me.ButtonSletVagt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletVagt.Enabled = False
        Me.ButtonSletVagt.Location = New System.Drawing.Point(351, 378)
        Me.ButtonSletVagt.Name = "ButtonSletVagt"
        Me.ButtonSletVagt.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletVagt.TabIndex = 8
        Me.ButtonSletVagt.Text = "&Skrot"
        Me.ButtonSletVagt.UseVisualStyleBackColor = True
        Me.ButtonSletVagt.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MasterVagtPlanDataGridView)
        Me.GroupBox1.Controls.Add(Me.ButtonUdrulVagtPlan)
        Me.GroupBox1.Controls.Add(Me.ButtonSletVagt)
        Me.GroupBox1.Controls.Add(Me.ButtonOpretVagt)
        Me.GroupBox1.Controls.Add(Me.ButtonRedigerVagt)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 407)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vogne"
        '
        'ButtonLuk
        '
        Me.ButtonLuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonLuk.Location = New System.Drawing.Point(733, 428)
        Me.ButtonLuk.Name = "ButtonLuk"
        Me.ButtonLuk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLuk.TabIndex = 10
        Me.ButtonLuk.Text = "&Luk"
        Me.ButtonLuk.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PasswordLabel2)
        Me.GroupBox2.Controls.Add(Me.UserNavnLabel2)
        Me.GroupBox2.Controls.Add(Me.ButtonMobilPassword)
        Me.GroupBox2.Controls.Add(Me.ButtonAfmeldMobil)
        Me.GroupBox2.Controls.Add(Me.ButtonTilslutMobil)
        Me.GroupBox2.Controls.Add(PasswordLabel)
        Me.GroupBox2.Controls.Add(UserNavnLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(450, 290)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(358, 126)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mobilløsning"
        Me.GroupBox2.Visible = False
        '
        'PasswordLabel2
        '
        Me.PasswordLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MobilVogneBindingSource, "Password", True))
        Me.PasswordLabel2.ForeColor = System.Drawing.Color.Blue
        Me.PasswordLabel2.Location = New System.Drawing.Point(83, 48)
        Me.PasswordLabel2.Name = "PasswordLabel2"
        Me.PasswordLabel2.Size = New System.Drawing.Size(100, 23)
        Me.PasswordLabel2.TabIndex = 10
        Me.PasswordLabel2.Text = "Label1"
        '
        'MobilVogneBindingSource
        '
        Me.MobilVogneBindingSource.DataMember = "mobilVogne"
        Me.MobilVogneBindingSource.DataSource = Me.VagtPlan
        '
        'UserNavnLabel2
        '
        Me.UserNavnLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MobilVogneBindingSource, "UserNavn", True))
        Me.UserNavnLabel2.ForeColor = System.Drawing.Color.Blue
        Me.UserNavnLabel2.Location = New System.Drawing.Point(83, 22)
        Me.UserNavnLabel2.Name = "UserNavnLabel2"
        Me.UserNavnLabel2.Size = New System.Drawing.Size(100, 23)
        Me.UserNavnLabel2.TabIndex = 8
        Me.UserNavnLabel2.Text = "Label1"
        '
        'ButtonMobilPassword
        '
        Me.ButtonMobilPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMobilPassword.Location = New System.Drawing.Point(270, 78)
        Me.ButtonMobilPassword.Name = "ButtonMobilPassword"
        Me.ButtonMobilPassword.Size = New System.Drawing.Size(75, 23)
        Me.ButtonMobilPassword.TabIndex = 6
        Me.ButtonMobilPassword.Text = "&Password"
        Me.ButtonMobilPassword.UseVisualStyleBackColor = True
        '
        'ButtonAfmeldMobil
        '
        Me.ButtonAfmeldMobil.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAfmeldMobil.Location = New System.Drawing.Point(270, 43)
        Me.ButtonAfmeldMobil.Name = "ButtonAfmeldMobil"
        Me.ButtonAfmeldMobil.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAfmeldMobil.TabIndex = 5
        Me.ButtonAfmeldMobil.Text = "&Afmeld"
        Me.ButtonAfmeldMobil.UseVisualStyleBackColor = True
        '
        'ButtonTilslutMobil
        '
        Me.ButtonTilslutMobil.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonTilslutMobil.Location = New System.Drawing.Point(270, 17)
        Me.ButtonTilslutMobil.Name = "ButtonTilslutMobil"
        Me.ButtonTilslutMobil.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTilslutMobil.TabIndex = 4
        Me.ButtonTilslutMobil.Text = "&Tilslut"
        Me.ButtonTilslutMobil.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonFrigorVogn)
        Me.GroupBox3.Controls.Add(ChaufforNavnLabel)
        Me.GroupBox3.Controls.Add(Me.ChaufforNavnLabel1)
        Me.GroupBox3.Location = New System.Drawing.Point(450, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(358, 275)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Chauffør"
        '
        'ButtonFrigorVogn
        '
        Me.ButtonFrigorVogn.Location = New System.Drawing.Point(275, 56)
        Me.ButtonFrigorVogn.Name = "ButtonFrigorVogn"
        Me.ButtonFrigorVogn.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFrigorVogn.TabIndex = 2
        Me.ButtonFrigorVogn.Text = "&Frigør"
        Me.ButtonFrigorVogn.UseVisualStyleBackColor = True
        '
        'ChaufforNavnLabel1
        '
        Me.ChaufforNavnLabel1.AutoSize = True
        Me.ChaufforNavnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterVagtPlanBindingSource, "ChaufforNavn", True))
        Me.ChaufforNavnLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ChaufforNavnLabel1.Location = New System.Drawing.Point(100, 19)
        Me.ChaufforNavnLabel1.Name = "ChaufforNavnLabel1"
        Me.ChaufforNavnLabel1.Size = New System.Drawing.Size(39, 13)
        Me.ChaufforNavnLabel1.TabIndex = 1
        Me.ChaufforNavnLabel1.Text = "Label1"
        '
        'MasterVagtPlanTableAdapter
        '
        Me.MasterVagtPlanTableAdapter.ClearBeforeFill = True
        '
        'MobilVogneTableAdapter
        '
        Me.MobilVogneTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ChaufforTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = calvaNex.VagtPlanTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserTableAdapter = Nothing
        Me.TableAdapterManager.VagtPlanTableAdapter = Nothing
        Me.TableAdapterManager.VagtTableAdapter = Nothing
        Me.TableAdapterManager.VogneTableAdapter = Nothing
        '
        'VognTyperTableAdapter
        '
        Me.VognTyperTableAdapter.ClearBeforeFill = True
        '
        'FormVagtPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 463)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonLuk)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormVagtPlan"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vogne"
        CType(Me.MasterVagtPlanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VognTyperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VagtPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterVagtPlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MobilVogneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VagtPlan As calvaNex.VagtPlan
    Friend WithEvents MasterVagtPlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterVagtPlanTableAdapter As calvaNex.VagtPlanTableAdapters.MasterVagtPlanTableAdapter
    Friend WithEvents MasterVagtPlanDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonUdrulVagtPlan As System.Windows.Forms.Button
    Friend WithEvents ButtonOpretVagt As System.Windows.Forms.Button
    Friend WithEvents ButtonRedigerVagt As System.Windows.Forms.Button
    Friend WithEvents ButtonSletVagt As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonLuk As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MobilVogneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MobilVogneTableAdapter As calvaNex.VagtPlanTableAdapters.mobilVogneTableAdapter
    Friend WithEvents ButtonMobilPassword As System.Windows.Forms.Button
    Friend WithEvents ButtonAfmeldMobil As System.Windows.Forms.Button
    Friend WithEvents ButtonTilslutMobil As System.Windows.Forms.Button
    Friend WithEvents PasswordLabel2 As System.Windows.Forms.Label
    Friend WithEvents UserNavnLabel2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonFrigorVogn As System.Windows.Forms.Button
    Friend WithEvents ChaufforNavnLabel1 As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager As calvaNex.VagtPlanTableAdapters.TableAdapterManager
    Friend WithEvents VognTyperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VognTyperTableAdapter As calvaNex.VagtPlanTableAdapters.VognTyperTableAdapter
    Friend WithEvents Vogn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vogntype As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ChaufforNavn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartTid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VagtTekst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VognID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
