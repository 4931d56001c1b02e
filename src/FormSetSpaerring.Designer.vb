<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetSpaerring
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
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.PlannerKoreture = New calvaNex.PlannerKoreture()
        Me.KorePlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KorePlanTableAdapter = New calvaNex.PlannerKoretureTableAdapters.KorePlanTableAdapter()
        Me.AfgangTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AnkomstTidMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AfgangStedTextBox = New System.Windows.Forms.TextBox()
        Dim AfgangTidLabel As System.Windows.Forms.Label
        Dim AnkomstTidLabel As System.Windows.Forms.Label
        Dim AfgangStedLabel As System.Windows.Forms.Label
        AfgangTidLabel = New System.Windows.Forms.Label()
        AnkomstTidLabel = New System.Windows.Forms.Label()
        AfgangStedLabel = New System.Windows.Forms.Label()
        CType(Me.PlannerKoreture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KorePlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(164, 72)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 0
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(245, 72)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 1
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'PlannerKoreture
        '
        Me.PlannerKoreture.DataSetName = "PlannerKoreture"
        Me.PlannerKoreture.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KorePlanBindingSource
        '
        Me.KorePlanBindingSource.DataMember = "KorePlan"
        Me.KorePlanBindingSource.DataSource = Me.PlannerKoreture
        '
        'KorePlanTableAdapter
        '
        Me.KorePlanTableAdapter.ClearBeforeFill = True
        '
        'AfgangTidLabel
        '
        AfgangTidLabel.AutoSize = True
        AfgangTidLabel.Location = New System.Drawing.Point(12, 9)
        AfgangTidLabel.Name = "AfgangTidLabel"
        AfgangTidLabel.Size = New System.Drawing.Size(60, 13)
        AfgangTidLabel.TabIndex = 4
        AfgangTidLabel.Text = "Spærret fra"
        '
        'AfgangTidMaskedTextBox
        '
        Me.AfgangTidMaskedTextBox.Location = New System.Drawing.Point(80, 6)
        Me.AfgangTidMaskedTextBox.Mask = "00:00"
        Me.AfgangTidMaskedTextBox.Name = "AfgangTidMaskedTextBox"
        Me.AfgangTidMaskedTextBox.Size = New System.Drawing.Size(37, 20)
        Me.AfgangTidMaskedTextBox.TabIndex = 5
        '
        'AnkomstTidLabel
        '
        AnkomstTidLabel.AutoSize = True
        AnkomstTidLabel.Location = New System.Drawing.Point(123, 9)
        AnkomstTidLabel.Name = "AnkomstTidLabel"
        AnkomstTidLabel.Size = New System.Drawing.Size(14, 13)
        AnkomstTidLabel.TabIndex = 6
        AnkomstTidLabel.Text = "til"
        '
        'AnkomstTidMaskedTextBox
        '
        Me.AnkomstTidMaskedTextBox.Location = New System.Drawing.Point(143, 6)
        Me.AnkomstTidMaskedTextBox.Mask = "00:00"
        Me.AnkomstTidMaskedTextBox.Name = "AnkomstTidMaskedTextBox"
        Me.AnkomstTidMaskedTextBox.Size = New System.Drawing.Size(37, 20)
        Me.AnkomstTidMaskedTextBox.TabIndex = 7
        '
        'AfgangStedLabel
        '
        AfgangStedLabel.AutoSize = True
        AfgangStedLabel.Location = New System.Drawing.Point(12, 35)
        AfgangStedLabel.Name = "AfgangStedLabel"
        AfgangStedLabel.Size = New System.Drawing.Size(34, 13)
        AfgangStedLabel.TabIndex = 8
        AfgangStedLabel.Text = "Tekst"
        '
        'AfgangStedTextBox
        '
        Me.AfgangStedTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AfgangStedTextBox.Location = New System.Drawing.Point(80, 32)
        Me.AfgangStedTextBox.MaxLength = 50
        Me.AfgangStedTextBox.Name = "AfgangStedTextBox"
        Me.AfgangStedTextBox.Size = New System.Drawing.Size(239, 20)
        Me.AfgangStedTextBox.TabIndex = 9
        '
        'FormSetSpaerring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 107)
        Me.ControlBox = False
        Me.Controls.Add(AfgangStedLabel)
        Me.Controls.Add(Me.AfgangStedTextBox)
        Me.Controls.Add(AnkomstTidLabel)
        Me.Controls.Add(Me.AnkomstTidMaskedTextBox)
        Me.Controls.Add(AfgangTidLabel)
        Me.Controls.Add(Me.AfgangTidMaskedTextBox)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormSetSpaerring"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Indsæt spærring"
        CType(Me.PlannerKoreture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KorePlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents PlannerKoreture As calvaNex.PlannerKoreture
    Friend WithEvents KorePlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KorePlanTableAdapter As calvaNex.PlannerKoretureTableAdapters.KorePlanTableAdapter
    Friend WithEvents AfgangTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AnkomstTidMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AfgangStedTextBox As System.Windows.Forms.TextBox
End Class
