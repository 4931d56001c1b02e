<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChaufforIndberet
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
        Me.LabelChauffor = New System.Windows.Forms.Label()
        Me.LabelVogn = New System.Windows.Forms.Label()
        Me.LabelTur = New System.Windows.Forms.Label()
        Me.LabelRekvirent = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxAfgangTid = New System.Windows.Forms.TextBox()
        Me.TextBoxAnkomstTid = New System.Windows.Forms.TextBox()
        Me.TextBoxAfgangSted = New System.Windows.Forms.TextBox()
        Me.TextBoxAnkomstSted = New System.Windows.Forms.TextBox()
        Me.TextBoxKm = New System.Windows.Forms.TextBox()
        Me.TextBoxKontant = New System.Windows.Forms.TextBox()
        Me.TextBoxFlex = New System.Windows.Forms.TextBox()
        Me.TextBoxTimer = New System.Windows.Forms.TextBox()
        Me.CheckBoxAflyst = New System.Windows.Forms.CheckBox()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.DsKoreTurEdit = New calvaNex.dsKoreTurEdit()
        Me.KoreTurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PassagerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KoreTurTableAdapter = New calvaNex.dsKoreTurEditTableAdapters.KoreTurTableAdapter()
        Me.KoreTurRekvirentTableAdapter = New calvaNex.dsKoreTurEditTableAdapters.KoreTurRekvirentTableAdapter()
        Me.PassagerTableAdapter = New calvaNex.dsKoreTurEditTableAdapters.PassagerTableAdapter()
        Me.PassagerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DsKoreTurEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoreTurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassagerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassagerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelChauffor
        '
        Me.LabelChauffor.AutoSize = True
        Me.LabelChauffor.ForeColor = System.Drawing.Color.Blue
        Me.LabelChauffor.Location = New System.Drawing.Point(90, 9)
        Me.LabelChauffor.Name = "LabelChauffor"
        Me.LabelChauffor.Size = New System.Drawing.Size(91, 13)
        Me.LabelChauffor.TabIndex = 0
        Me.LabelChauffor.Text = "LabelChauffor"
        '
        'LabelVogn
        '
        Me.LabelVogn.AutoSize = True
        Me.LabelVogn.ForeColor = System.Drawing.Color.Blue
        Me.LabelVogn.Location = New System.Drawing.Point(90, 28)
        Me.LabelVogn.Name = "LabelVogn"
        Me.LabelVogn.Size = New System.Drawing.Size(63, 13)
        Me.LabelVogn.TabIndex = 1
        Me.LabelVogn.Text = "LabelVogn"
        '
        'LabelTur
        '
        Me.LabelTur.AutoSize = True
        Me.LabelTur.ForeColor = System.Drawing.Color.Blue
        Me.LabelTur.Location = New System.Drawing.Point(90, 47)
        Me.LabelTur.Name = "LabelTur"
        Me.LabelTur.Size = New System.Drawing.Size(56, 13)
        Me.LabelTur.TabIndex = 2
        Me.LabelTur.Text = "LabelTur"
        '
        'LabelRekvirent
        '
        Me.LabelRekvirent.AutoSize = True
        Me.LabelRekvirent.ForeColor = System.Drawing.Color.Blue
        Me.LabelRekvirent.Location = New System.Drawing.Point(90, 66)
        Me.LabelRekvirent.Name = "LabelRekvirent"
        Me.LabelRekvirent.Size = New System.Drawing.Size(10, 13)
        Me.LabelRekvirent.TabIndex = 3
        Me.LabelRekvirent.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Chauffør"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Vogn"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Tur"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Rekvirent"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Afg. tid"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Ank. tid"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(150, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Fra"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(150, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Til"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Km"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Kontant"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(150, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Flex"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(150, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Timer"
        '
        'TextBoxAfgangTid
        '
        Me.TextBoxAfgangTid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "AfgangTid", True))
        Me.TextBoxAfgangTid.Location = New System.Drawing.Point(90, 92)
        Me.TextBoxAfgangTid.MaxLength = 5
        Me.TextBoxAfgangTid.Name = "TextBoxAfgangTid"
        Me.TextBoxAfgangTid.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxAfgangTid.TabIndex = 16
        '
        'TextBoxAnkomstTid
        '
        Me.TextBoxAnkomstTid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "AnkomstTid", True))
        Me.TextBoxAnkomstTid.Location = New System.Drawing.Point(90, 118)
        Me.TextBoxAnkomstTid.MaxLength = 5
        Me.TextBoxAnkomstTid.Name = "TextBoxAnkomstTid"
        Me.TextBoxAnkomstTid.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxAnkomstTid.TabIndex = 17
        '
        'TextBoxAfgangSted
        '
        Me.TextBoxAfgangSted.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "AfgangSted", True))
        Me.TextBoxAfgangSted.Location = New System.Drawing.Point(190, 92)
        Me.TextBoxAfgangSted.Name = "TextBoxAfgangSted"
        Me.TextBoxAfgangSted.Size = New System.Drawing.Size(220, 20)
        Me.TextBoxAfgangSted.TabIndex = 18
        '
        'TextBoxAnkomstSted
        '
        Me.TextBoxAnkomstSted.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KoreTurBindingSource, "AnkomstSted", True))
        Me.TextBoxAnkomstSted.Location = New System.Drawing.Point(190, 118)
        Me.TextBoxAnkomstSted.Name = "TextBoxAnkomstSted"
        Me.TextBoxAnkomstSted.Size = New System.Drawing.Size(220, 20)
        Me.TextBoxAnkomstSted.TabIndex = 19
        '
        'TextBoxKm
        '
        Me.TextBoxKm.Location = New System.Drawing.Point(90, 147)
        Me.TextBoxKm.Name = "TextBoxKm"
        Me.TextBoxKm.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxKm.TabIndex = 20
        '
        'TextBoxKontant
        '
        Me.TextBoxKontant.Location = New System.Drawing.Point(90, 173)
        Me.TextBoxKontant.Name = "TextBoxKontant"
        Me.TextBoxKontant.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxKontant.TabIndex = 21
        '
        'TextBoxFlex
        '
        Me.TextBoxFlex.Location = New System.Drawing.Point(190, 147)
        Me.TextBoxFlex.Name = "TextBoxFlex"
        Me.TextBoxFlex.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxFlex.TabIndex = 22
        '
        'TextBoxTimer
        '
        Me.TextBoxTimer.Location = New System.Drawing.Point(190, 173)
        Me.TextBoxTimer.Name = "TextBoxTimer"
        Me.TextBoxTimer.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxTimer.TabIndex = 23
        '
        'CheckBoxAflyst
        '
        Me.CheckBoxAflyst.AutoSize = True
        Me.CheckBoxAflyst.Location = New System.Drawing.Point(290, 175)
        Me.CheckBoxAflyst.Name = "CheckBoxAflyst"
        Me.CheckBoxAflyst.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxAflyst.TabIndex = 24
        Me.CheckBoxAflyst.Text = "Tur aflyst"
        Me.CheckBoxAflyst.UseVisualStyleBackColor = True
        '
        'DsKoreTurEdit
        '
        Me.DsKoreTurEdit.DataSetName = "dsKoreTurEdit"
        Me.DsKoreTurEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KoreTurBindingSource
        '
        Me.KoreTurBindingSource.DataMember = "KoreTur"
        Me.KoreTurBindingSource.DataSource = Me.DsKoreTurEdit
        '
        'PassagerBindingSource
        '
        Me.PassagerBindingSource.DataMember = "Passager"
        Me.PassagerBindingSource.DataSource = Me.DsKoreTurEdit
        '
        'KoreTurTableAdapter
        '
        Me.KoreTurTableAdapter.ClearBeforeFill = True
        '
        'KoreTurRekvirentTableAdapter
        '
        Me.KoreTurRekvirentTableAdapter.ClearBeforeFill = True
        '
        'PassagerTableAdapter
        '
        Me.PassagerTableAdapter.ClearBeforeFill = True
        '
        'PassagerDataGridView
        '
        Me.PassagerDataGridView.AllowUserToAddRows = False
        Me.PassagerDataGridView.AllowUserToDeleteRows = False
        Me.PassagerDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PassagerDataGridView.AutoGenerateColumns = False
        Me.PassagerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PassagerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.PassagerDataGridView.DataSource = Me.PassagerBindingSource
        Me.PassagerDataGridView.Location = New System.Drawing.Point(12, 205)
        Me.PassagerDataGridView.Name = "PassagerDataGridView"
        Me.PassagerDataGridView.RowHeadersVisible = False
        Me.PassagerDataGridView.Size = New System.Drawing.Size(560, 150)
        Me.PassagerDataGridView.TabIndex = 25
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Afgangsted"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AnkomstSted"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "AfgangTid"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Afg."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AnkomstTid"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ank."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Status1"
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Pris"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Pris"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(416, 366)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 26
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(497, 366)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 27
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'FormChaufforIndberet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 401)
        Me.ControlBox = False
        Me.Controls.Add(Me.PassagerDataGridView)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(Me.CheckBoxAflyst)
        Me.Controls.Add(Me.TextBoxTimer)
        Me.Controls.Add(Me.TextBoxFlex)
        Me.Controls.Add(Me.TextBoxKontant)
        Me.Controls.Add(Me.TextBoxKm)
        Me.Controls.Add(Me.TextBoxAnkomstSted)
        Me.Controls.Add(Me.TextBoxAfgangSted)
        Me.Controls.Add(Me.TextBoxAnkomstTid)
        Me.Controls.Add(Me.TextBoxAfgangTid)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelRekvirent)
        Me.Controls.Add(Me.LabelTur)
        Me.Controls.Add(Me.LabelVogn)
        Me.Controls.Add(Me.LabelChauffor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormChaufforIndberet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Indberet tur"
        CType(Me.DsKoreTurEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoreTurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassagerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassagerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelChauffor As System.Windows.Forms.Label
    Friend WithEvents LabelVogn As System.Windows.Forms.Label
    Friend WithEvents LabelTur As System.Windows.Forms.Label
    Friend WithEvents LabelRekvirent As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAfgangTid As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAnkomstTid As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAfgangSted As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAnkomstSted As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKm As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKontant As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFlex As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTimer As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAflyst As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents DsKoreTurEdit As calvaNex.dsKoreTurEdit
    Friend WithEvents KoreTurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PassagerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KoreTurTableAdapter As calvaNex.dsKoreTurEditTableAdapters.KoreTurTableAdapter
    Friend WithEvents KoreTurRekvirentTableAdapter As calvaNex.dsKoreTurEditTableAdapters.KoreTurRekvirentTableAdapter
    Friend WithEvents PassagerTableAdapter As calvaNex.dsKoreTurEditTableAdapters.PassagerTableAdapter
    Friend WithEvents PassagerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
