<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRedigerPassager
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
        Dim RekvirentIdentLabel As System.Windows.Forms.Label
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.AfgangTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.KorePlanPassagerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlannerPassagerer = New calvaNex.PlannerPassagerer()
        Me.AnkomstTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AfgangstedTextBox = New System.Windows.Forms.TextBox()
        Me.AnkomstStedTextBox = New System.Windows.Forms.TextBox()
        Me.BemærkningTextBox = New System.Windows.Forms.TextBox()
        Me.BagageTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.KunderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlannerPassagerer1 = New calvaNex.PlannerPassagerer()
        Me.AntalPassagererTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonAntalPassagerer = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKunde = New System.Windows.Forms.RadioButton()
        Me.CheckBoxReturkorsel = New System.Windows.Forms.CheckBox()
        Me.RekvirentIdentComboBox = New System.Windows.Forms.ComboBox()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRekvirent = New calvaNex.dsRekvirent()
        Me.RekvirentTableAdapter = New calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter()
        Me.KorePlanPassagerTableAdapter = New calvaNex.PlannerPassagererTableAdapters.KorePlanPassagerTableAdapter()
        Me.KunderTableAdapter = New calvaNex.PlannerPassagererTableAdapters.KunderTableAdapter()
        Me.LabelPris = New System.Windows.Forms.Label()
        Me.TextBoxPris = New System.Windows.Forms.TextBox()
        AfgangTidLabel = New System.Windows.Forms.Label()
        AnkomstTidLabel = New System.Windows.Forms.Label()
        AfgangstedLabel = New System.Windows.Forms.Label()
        AnkomstStedLabel = New System.Windows.Forms.Label()
        BemærkningLabel = New System.Windows.Forms.Label()
        BagageLabel = New System.Windows.Forms.Label()
        RekvirentIdentLabel = New System.Windows.Forms.Label()
        CType(Me.KorePlanPassagerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlannerPassagerer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlannerPassagerer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AfgangTidLabel
        '
        AfgangTidLabel.AutoSize = True
        AfgangTidLabel.Location = New System.Drawing.Point(12, 100)
        AfgangTidLabel.Name = "AfgangTidLabel"
        AfgangTidLabel.Size = New System.Drawing.Size(26, 13)
        AfgangTidLabel.TabIndex = 4
        AfgangTidLabel.Text = "Afg."
        '
        'AnkomstTidLabel
        '
        AnkomstTidLabel.AutoSize = True
        AnkomstTidLabel.Location = New System.Drawing.Point(576, 100)
        AnkomstTidLabel.Name = "AnkomstTidLabel"
        AnkomstTidLabel.Size = New System.Drawing.Size(29, 13)
        AnkomstTidLabel.TabIndex = 6
        AnkomstTidLabel.Text = "Ank."
        '
        'AfgangstedLabel
        '
        AfgangstedLabel.AutoSize = True
        AfgangstedLabel.Location = New System.Drawing.Point(54, 100)
        AfgangstedLabel.Name = "AfgangstedLabel"
        AfgangstedLabel.Size = New System.Drawing.Size(22, 13)
        AfgangstedLabel.TabIndex = 8
        AfgangstedLabel.Text = "Fra"
        '
        'AnkomstStedLabel
        '
        AnkomstStedLabel.AutoSize = True
        AnkomstStedLabel.Location = New System.Drawing.Point(315, 100)
        AnkomstStedLabel.Name = "AnkomstStedLabel"
        AnkomstStedLabel.Size = New System.Drawing.Size(18, 13)
        AnkomstStedLabel.TabIndex = 10
        AnkomstStedLabel.Text = "Til"
        '
        'BemærkningLabel
        '
        BemærkningLabel.AutoSize = True
        BemærkningLabel.Location = New System.Drawing.Point(12, 158)
        BemærkningLabel.Name = "BemærkningLabel"
        BemærkningLabel.Size = New System.Drawing.Size(67, 13)
        BemærkningLabel.TabIndex = 14
        BemærkningLabel.Text = "Bemærkning"
        '
        'BagageLabel
        '
        BagageLabel.AutoSize = True
        BagageLabel.Location = New System.Drawing.Point(12, 184)
        BagageLabel.Name = "BagageLabel"
        BagageLabel.Size = New System.Drawing.Size(44, 13)
        BagageLabel.TabIndex = 15
        BagageLabel.Text = "Bagage"
        '
        'RekvirentIdentLabel
        '
        RekvirentIdentLabel.AutoSize = True
        RekvirentIdentLabel.Location = New System.Drawing.Point(295, 184)
        RekvirentIdentLabel.Name = "RekvirentIdentLabel"
        RekvirentIdentLabel.Size = New System.Drawing.Size(53, 13)
        RekvirentIdentLabel.TabIndex = 16
        RekvirentIdentLabel.Text = "Rekvirent"
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(468, 283)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 10
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(549, 283)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 11
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'AfgangTidMaskedTextBox
        '
        Me.AfgangTidMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "AfgangTid", True))
        Me.AfgangTidMaskedTextBox.Location = New System.Drawing.Point(15, 116)
        Me.AfgangTidMaskedTextBox.Mask = "00:00"
        Me.AfgangTidMaskedTextBox.Name = "AfgangTidMaskedTextBox"
        Me.AfgangTidMaskedTextBox.Size = New System.Drawing.Size(36, 20)
        Me.AfgangTidMaskedTextBox.TabIndex = 1
        '
        'KorePlanPassagerBindingSource
        '
        Me.KorePlanPassagerBindingSource.DataMember = "KorePlanPassager"
        Me.KorePlanPassagerBindingSource.DataSource = Me.PlannerPassagerer
        '
        'PlannerPassagerer
        '
        Me.PlannerPassagerer.DataSetName = "PlannerPassagerer"
        Me.PlannerPassagerer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AnkomstTidMaskedTextBox
        '
        Me.AnkomstTidMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "AnkomstTid", True))
        Me.AnkomstTidMaskedTextBox.Location = New System.Drawing.Point(579, 116)
        Me.AnkomstTidMaskedTextBox.Mask = "00:00"
        Me.AnkomstTidMaskedTextBox.Name = "AnkomstTidMaskedTextBox"
        Me.AnkomstTidMaskedTextBox.Size = New System.Drawing.Size(36, 20)
        Me.AnkomstTidMaskedTextBox.TabIndex = 4
        '
        'AfgangstedTextBox
        '
        Me.AfgangstedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "Afgangsted", True))
        Me.AfgangstedTextBox.Location = New System.Drawing.Point(57, 116)
        Me.AfgangstedTextBox.MaxLength = 50
        Me.AfgangstedTextBox.Name = "AfgangstedTextBox"
        Me.AfgangstedTextBox.Size = New System.Drawing.Size(255, 20)
        Me.AfgangstedTextBox.TabIndex = 2
        '
        'AnkomstStedTextBox
        '
        Me.AnkomstStedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "AnkomstSted", True))
        Me.AnkomstStedTextBox.Location = New System.Drawing.Point(318, 116)
        Me.AnkomstStedTextBox.MaxLength = 50
        Me.AnkomstStedTextBox.Name = "AnkomstStedTextBox"
        Me.AnkomstStedTextBox.Size = New System.Drawing.Size(255, 20)
        Me.AnkomstStedTextBox.TabIndex = 3
        '
        'BemærkningTextBox
        '
        Me.BemærkningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "Bemærkning", True))
        Me.BemærkningTextBox.Location = New System.Drawing.Point(85, 155)
        Me.BemærkningTextBox.MaxLength = 256
        Me.BemærkningTextBox.Name = "BemærkningTextBox"
        Me.BemærkningTextBox.Size = New System.Drawing.Size(530, 20)
        Me.BemærkningTextBox.TabIndex = 5
        '
        'BagageTextBox
        '
        Me.BagageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "Bagage", True))
        Me.BagageTextBox.Location = New System.Drawing.Point(85, 181)
        Me.BagageTextBox.MaxLength = 24
        Me.BagageTextBox.Name = "BagageTextBox"
        Me.BagageTextBox.Size = New System.Drawing.Size(153, 20)
        Me.BagageTextBox.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KorePlanPassagerBindingSource, "KundeIdent", True))
        Me.ComboBox1.DataSource = Me.KunderBindingSource
        Me.ComboBox1.DisplayMember = "KundeNavn"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(116, 18)
        Me.ComboBox1.MaxDropDownItems = 24
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(243, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "KundeID"
        '
        'KunderBindingSource
        '
        Me.KunderBindingSource.DataMember = "Kunder"
        Me.KunderBindingSource.DataSource = Me.PlannerPassagerer1
        '
        'PlannerPassagerer1
        '
        Me.PlannerPassagerer1.DataSetName = "PlannerPassagerer"
        Me.PlannerPassagerer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AntalPassagererTextBox
        '
        Me.AntalPassagererTextBox.CausesValidation = False
        Me.AntalPassagererTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "AntalPassagerer", True))
        Me.AntalPassagererTextBox.Location = New System.Drawing.Point(116, 45)
        Me.AntalPassagererTextBox.MaxLength = 3
        Me.AntalPassagererTextBox.Name = "AntalPassagererTextBox"
        Me.AntalPassagererTextBox.Size = New System.Drawing.Size(30, 20)
        Me.AntalPassagererTextBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonAntalPassagerer)
        Me.GroupBox1.Controls.Add(Me.AntalPassagererTextBox)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKunde)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'RadioButtonAntalPassagerer
        '
        Me.RadioButtonAntalPassagerer.AutoSize = True
        Me.RadioButtonAntalPassagerer.Location = New System.Drawing.Point(6, 46)
        Me.RadioButtonAntalPassagerer.Name = "RadioButtonAntalPassagerer"
        Me.RadioButtonAntalPassagerer.Size = New System.Drawing.Size(104, 17)
        Me.RadioButtonAntalPassagerer.TabIndex = 1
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
        'CheckBoxReturkorsel
        '
        Me.CheckBoxReturkorsel.AutoSize = True
        Me.CheckBoxReturkorsel.Location = New System.Drawing.Point(85, 233)
        Me.CheckBoxReturkorsel.Name = "CheckBoxReturkorsel"
        Me.CheckBoxReturkorsel.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxReturkorsel.TabIndex = 9
        Me.CheckBoxReturkorsel.Text = "Opret returkørsel"
        Me.CheckBoxReturkorsel.UseVisualStyleBackColor = True
        '
        'RekvirentIdentComboBox
        '
        Me.RekvirentIdentComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.RekvirentIdentComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RekvirentIdentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KorePlanPassagerBindingSource, "RekvirentIdent", True))
        Me.RekvirentIdentComboBox.DataSource = Me.RekvirentBindingSource
        Me.RekvirentIdentComboBox.DisplayMember = "RekvirentNavn"
        Me.RekvirentIdentComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RekvirentIdentComboBox.FormattingEnabled = True
        Me.RekvirentIdentComboBox.Location = New System.Drawing.Point(354, 181)
        Me.RekvirentIdentComboBox.MaxDropDownItems = 24
        Me.RekvirentIdentComboBox.Name = "RekvirentIdentComboBox"
        Me.RekvirentIdentComboBox.Size = New System.Drawing.Size(261, 21)
        Me.RekvirentIdentComboBox.TabIndex = 7
        Me.RekvirentIdentComboBox.ValueMember = "RekvirentID"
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
        'KorePlanPassagerTableAdapter
        '
        Me.KorePlanPassagerTableAdapter.ClearBeforeFill = True
        '
        'KunderTableAdapter
        '
        Me.KunderTableAdapter.ClearBeforeFill = True
        '
        'LabelPris
        '
        Me.LabelPris.AutoSize = True
        Me.LabelPris.Location = New System.Drawing.Point(295, 211)
        Me.LabelPris.Name = "LabelPris"
        Me.LabelPris.Size = New System.Drawing.Size(24, 13)
        Me.LabelPris.TabIndex = 17
        Me.LabelPris.Text = "Pris"
        '
        'TextBoxPris
        '
        Me.TextBoxPris.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanPassagerBindingSource, "Pris", True))
        Me.TextBoxPris.Location = New System.Drawing.Point(354, 208)
        Me.TextBoxPris.Name = "TextBoxPris"
        Me.TextBoxPris.Size = New System.Drawing.Size(78, 20)
        Me.TextBoxPris.TabIndex = 8
        '
        'FormRedigerPassager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 318)
        Me.Controls.Add(Me.TextBoxPris)
        Me.Controls.Add(Me.LabelPris)
        Me.Controls.Add(RekvirentIdentLabel)
        Me.Controls.Add(Me.RekvirentIdentComboBox)
        Me.Controls.Add(Me.CheckBoxReturkorsel)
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
        Me.Name = "FormRedigerPassager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormRedigerPassager"
        CType(Me.KorePlanPassagerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlannerPassagerer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlannerPassagerer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents KorePlanPassagerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfgangTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AnkomstTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AfgangstedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnkomstStedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BemærkningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BagageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlannerPassagerer As calvaNex.PlannerPassagerer
    Friend WithEvents KorePlanPassagerTableAdapter As calvaNex.PlannerPassagererTableAdapters.KorePlanPassagerTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents AntalPassagererTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonAntalPassagerer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKunde As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxReturkorsel As System.Windows.Forms.CheckBox
    Friend WithEvents RekvirentIdentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DsRekvirent As calvaNex.dsRekvirent
    Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RekvirentTableAdapter As calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter
    Friend WithEvents KunderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlannerPassagerer1 As calvaNex.PlannerPassagerer
    Friend WithEvents KunderTableAdapter As calvaNex.PlannerPassagererTableAdapters.KunderTableAdapter
    Friend WithEvents LabelPris As System.Windows.Forms.Label
    Friend WithEvents TextBoxPris As System.Windows.Forms.TextBox
End Class
