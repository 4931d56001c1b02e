<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formOpslagGods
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
        Me.DsOpslagGods = New calvaNex.dsOpslagGods()
        Me.GodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GodsTableAdapter = New calvaNex.dsOpslagGodsTableAdapters.GodsTableAdapter()
        Me.GodsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnGem = New System.Windows.Forms.Button()
        Me.btnFortryd = New System.Windows.Forms.Button()
        CType(Me.DsOpslagGods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GodsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsOpslagGods
        '
        Me.DsOpslagGods.DataSetName = "dsOpslagGods"
        Me.DsOpslagGods.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GodsBindingSource
        '
        Me.GodsBindingSource.DataMember = "Gods"
        Me.GodsBindingSource.DataSource = Me.DsOpslagGods
        '
        'GodsTableAdapter
        '
        Me.GodsTableAdapter.ClearBeforeFill = True
        '
        'GodsDataGridView
        '
        Me.GodsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GodsDataGridView.AutoGenerateColumns = False
        Me.GodsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GodsDataGridView.ColumnHeadersVisible = False
        Me.GodsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.GodsDataGridView.DataSource = Me.GodsBindingSource
        Me.GodsDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.GodsDataGridView.MultiSelect = False
        Me.GodsDataGridView.Name = "GodsDataGridView"
        Me.GodsDataGridView.RowHeadersVisible = False
        Me.GodsDataGridView.RowHeadersWidth = 20
        Me.GodsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GodsDataGridView.Size = New System.Drawing.Size(221, 529)
        Me.GodsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "GodsNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GodsID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "GodsID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnGem.Location = New System.Drawing.Point(77, 554)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(75, 23)
        Me.btnGem.TabIndex = 2
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFortryd.Location = New System.Drawing.Point(158, 554)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(75, 23)
        Me.btnFortryd.TabIndex = 3
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'formOpslagGods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 589)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.btnGem)
        Me.Controls.Add(Me.GodsDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formOpslagGods"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Redigér Gods-tabel"
        CType(Me.DsOpslagGods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GodsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsOpslagGods As calvaNex.dsOpslagGods
    Friend WithEvents GodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GodsTableAdapter As calvaNex.dsOpslagGodsTableAdapters.GodsTableAdapter
    Friend WithEvents GodsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnGem As System.Windows.Forms.Button
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
End Class
