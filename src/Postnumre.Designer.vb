<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Postnumre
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
        Me.PostNrDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostNrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPostNummer = New calvaNex.dsPostNummer()
        Me.btnImportFraAccess = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.btnGem = New System.Windows.Forms.Button()
        Me.PostNrTableAdapter = New calvaNex.dsPostNummerTableAdapters.PostNrTableAdapter()
        CType(Me.PostNrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostNrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPostNummer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PostNrDataGridView
        '
        Me.PostNrDataGridView.AllowUserToResizeColumns = False
        Me.PostNrDataGridView.AllowUserToResizeRows = False
        Me.PostNrDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PostNrDataGridView.AutoGenerateColumns = False
        Me.PostNrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostNrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.PostNrDataGridView.DataSource = Me.PostNrBindingSource
        Me.PostNrDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PostNrDataGridView.MultiSelect = False
        Me.PostNrDataGridView.Name = "PostNrDataGridView"
        Me.PostNrDataGridView.RowHeadersWidth = 25
        Me.PostNrDataGridView.Size = New System.Drawing.Size(353, 545)
        Me.PostNrDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "PostNr"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Postnummer"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ByNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "By"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 36
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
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
        'btnImportFraAccess
        '
        Me.btnImportFraAccess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportFraAccess.Location = New System.Drawing.Point(59, 563)
        Me.btnImportFraAccess.Name = "btnImportFraAccess"
        Me.btnImportFraAccess.Size = New System.Drawing.Size(114, 23)
        Me.btnImportFraAccess.TabIndex = 2
        Me.btnImportFraAccess.Text = "Import fra Access"
        Me.btnImportFraAccess.UseVisualStyleBackColor = True
        Me.btnImportFraAccess.Visible = False
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.Location = New System.Drawing.Point(179, 563)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(90, 23)
        Me.btnFortryd.TabIndex = 3
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.Location = New System.Drawing.Point(275, 563)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(90, 23)
        Me.btnGem.TabIndex = 4
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'PostNrTableAdapter
        '
        Me.PostNrTableAdapter.ClearBeforeFill = True
        '
        'Postnumre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnGem)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnImportFraAccess)
        Me.Controls.Add(Me.PostNrDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Postnumre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Postnumre"
        CType(Me.PostNrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostNrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPostNummer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsPostNummer As calvaNex.dsPostNummer
    Friend WithEvents PostNrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PostNrTableAdapter As calvaNex.dsPostNummerTableAdapters.PostNrTableAdapter
    Friend WithEvents PostNrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnImportFraAccess As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents btnGem As System.Windows.Forms.Button
End Class
