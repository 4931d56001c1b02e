<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrisSaetKontantTur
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
        Me.PrisTextBox = New System.Windows.Forms.TextBox()
        Me.KorePlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPrisSaetKontantTur = New calvaNex.dsPrisSaetKontantTur()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.KorePlanTableAdapter = New calvaNex.dsPrisSaetKontantTurTableAdapters.KorePlanTableAdapter()
        Me.TableAdapterManager = New calvaNex.dsPrisSaetKontantTurTableAdapters.TableAdapterManager()
        Me.AfgangTidLabel2 = New System.Windows.Forms.Label()
        Me.AnkomstTidLabel2 = New System.Windows.Forms.Label()
        Me.AfgangStedLabel2 = New System.Windows.Forms.Label()
        Me.AnkomstStedLabel2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        PrisLabel = New System.Windows.Forms.Label()
        CType(Me.KorePlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrisSaetKontantTur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrisLabel
        '
        PrisLabel.AutoSize = True
        PrisLabel.Location = New System.Drawing.Point(12, 105)
        PrisLabel.Name = "PrisLabel"
        PrisLabel.Size = New System.Drawing.Size(27, 13)
        PrisLabel.TabIndex = 13
        PrisLabel.Text = "Pris:"
        '
        'PrisTextBox
        '
        Me.PrisTextBox.Location = New System.Drawing.Point(50, 102)
        Me.PrisTextBox.Name = "PrisTextBox"
        Me.PrisTextBox.Size = New System.Drawing.Size(82, 20)
        Me.PrisTextBox.TabIndex = 14
        '
        'KorePlanBindingSource
        '
        Me.KorePlanBindingSource.DataMember = "KorePlan"
        Me.KorePlanBindingSource.DataSource = Me.DsPrisSaetKontantTur
        '
        'DsPrisSaetKontantTur
        '
        Me.DsPrisSaetKontantTur.DataSetName = "dsPrisSaetKontantTur"
        Me.DsPrisSaetKontantTur.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(152, 166)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 19
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(233, 166)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 20
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'KorePlanTableAdapter
        '
        Me.KorePlanTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KorePlanTableAdapter = Me.KorePlanTableAdapter
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsPrisSaetKontantTurTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AfgangTidLabel2
        '
        Me.AfgangTidLabel2.AutoSize = True
        Me.AfgangTidLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanBindingSource, "AfgangTid", True))
        Me.AfgangTidLabel2.ForeColor = System.Drawing.Color.Blue
        Me.AfgangTidLabel2.Location = New System.Drawing.Point(47, 34)
        Me.AfgangTidLabel2.Name = "AfgangTidLabel2"
        Me.AfgangTidLabel2.Size = New System.Drawing.Size(34, 13)
        Me.AfgangTidLabel2.TabIndex = 22
        Me.AfgangTidLabel2.Text = "00:00"
        '
        'AnkomstTidLabel2
        '
        Me.AnkomstTidLabel2.AutoSize = True
        Me.AnkomstTidLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanBindingSource, "AnkomstTid", True))
        Me.AnkomstTidLabel2.ForeColor = System.Drawing.Color.Blue
        Me.AnkomstTidLabel2.Location = New System.Drawing.Point(47, 57)
        Me.AnkomstTidLabel2.Name = "AnkomstTidLabel2"
        Me.AnkomstTidLabel2.Size = New System.Drawing.Size(34, 13)
        Me.AnkomstTidLabel2.TabIndex = 23
        Me.AnkomstTidLabel2.Text = "99:99"
        '
        'AfgangStedLabel2
        '
        Me.AfgangStedLabel2.AutoSize = True
        Me.AfgangStedLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanBindingSource, "AfgangSted", True))
        Me.AfgangStedLabel2.ForeColor = System.Drawing.Color.Blue
        Me.AfgangStedLabel2.Location = New System.Drawing.Point(87, 34)
        Me.AfgangStedLabel2.Name = "AfgangStedLabel2"
        Me.AfgangStedLabel2.Size = New System.Drawing.Size(61, 13)
        Me.AfgangStedLabel2.TabIndex = 25
        Me.AfgangStedLabel2.Text = "Afgangsted"
        '
        'AnkomstStedLabel2
        '
        Me.AnkomstStedLabel2.AutoSize = True
        Me.AnkomstStedLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KorePlanBindingSource, "AnkomstSted", True))
        Me.AnkomstStedLabel2.ForeColor = System.Drawing.Color.Blue
        Me.AnkomstStedLabel2.Location = New System.Drawing.Point(87, 57)
        Me.AnkomstStedLabel2.Name = "AnkomstStedLabel2"
        Me.AnkomstStedLabel2.Size = New System.Drawing.Size(68, 13)
        Me.AnkomstStedLabel2.TabIndex = 27
        Me.AnkomstStedLabel2.Text = "Ankomststed"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Dato"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Afg."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Ank."
        '
        'FormPrisSaetKontantTur
        '
        Me.AcceptButton = Me.ButtonGem
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 201)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AnkomstStedLabel2)
        Me.Controls.Add(Me.AfgangStedLabel2)
        Me.Controls.Add(Me.AnkomstTidLabel2)
        Me.Controls.Add(Me.AfgangTidLabel2)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.Controls.Add(PrisLabel)
        Me.Controls.Add(Me.PrisTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormPrisSaetKontantTur"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prissæt kontanttur"
        CType(Me.KorePlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrisSaetKontantTur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DsPrisSaetKontantTur As dsPrisSaetKontantTur
    Friend WithEvents KorePlanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KorePlanTableAdapter As dsPrisSaetKontantTurTableAdapters.KorePlanTableAdapter
    Friend WithEvents PrisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As calvaNex.dsPrisSaetKontantTurTableAdapters.TableAdapterManager
    Friend WithEvents AfgangTidLabel2 As Label
    Friend WithEvents AnkomstTidLabel2 As Label
    Friend WithEvents AfgangStedLabel2 As Label
    Friend WithEvents AnkomstStedLabel2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
End Class
