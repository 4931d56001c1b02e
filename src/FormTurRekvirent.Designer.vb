<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTurRekvirent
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
        Me.RekvirentDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekvirentID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTurRekvirent = New calvaNex.dsTurRekvirent()
        Me.RekvirentTableAdapter = New calvaNex.dsTurRekvirentTableAdapters.RekvirentTableAdapter()
        CType(Me.RekvirentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTurRekvirent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(176, 399)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 0
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(257, 399)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 1
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'RekvirentDataGridView
        '
        Me.RekvirentDataGridView.AllowUserToAddRows = False
        Me.RekvirentDataGridView.AllowUserToDeleteRows = False
        Me.RekvirentDataGridView.AllowUserToResizeColumns = False
        Me.RekvirentDataGridView.AllowUserToResizeRows = False
        Me.RekvirentDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RekvirentDataGridView.AutoGenerateColumns = False
        Me.RekvirentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RekvirentDataGridView.ColumnHeadersVisible = False
        Me.RekvirentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.RekvirentID})
        Me.RekvirentDataGridView.DataSource = Me.RekvirentBindingSource
        Me.RekvirentDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.RekvirentDataGridView.MultiSelect = False
        Me.RekvirentDataGridView.Name = "RekvirentDataGridView"
        Me.RekvirentDataGridView.ReadOnly = True
        Me.RekvirentDataGridView.RowHeadersVisible = False
        Me.RekvirentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RekvirentDataGridView.Size = New System.Drawing.Size(320, 381)
        Me.RekvirentDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RekvirentNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "RekvirentNavn"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'RekvirentID
        '
        Me.RekvirentID.DataPropertyName = "RekvirentID"
        Me.RekvirentID.HeaderText = "RekvirentID"
        Me.RekvirentID.Name = "RekvirentID"
        Me.RekvirentID.ReadOnly = True
        Me.RekvirentID.Visible = False
        '
        'RekvirentBindingSource
        '
        Me.RekvirentBindingSource.DataMember = "Rekvirent"
        Me.RekvirentBindingSource.DataSource = Me.DsTurRekvirent
        '
        'DsTurRekvirent
        '
        Me.DsTurRekvirent.DataSetName = "dsTurRekvirent"
        Me.DsTurRekvirent.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'FormTurRekvirent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.RekvirentDataGridView)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormTurRekvirent"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vælg rekvirent"
        CType(Me.RekvirentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTurRekvirent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonGem As Button
    Friend WithEvents ButtonFortryd As Button
    Friend WithEvents DsTurRekvirent As dsTurRekvirent
    Friend WithEvents RekvirentBindingSource As BindingSource
    Friend WithEvents RekvirentTableAdapter As dsTurRekvirentTableAdapters.RekvirentTableAdapter
    Friend WithEvents RekvirentDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents RekvirentID As DataGridViewTextBoxColumn
End Class
