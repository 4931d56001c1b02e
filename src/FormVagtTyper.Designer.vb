<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVagtTyper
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonFortryd = New System.Windows.Forms.Button()
        Me.DsVagtTyper = New calvaNex.dsVagtTyper()
        Me.VagtTyperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VagtTyperTableAdapter = New calvaNex.dsVagtTyperTableAdapters.VagtTyperTableAdapter()
        Me.VagtTyperDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DsVagtTyper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VagtTyperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VagtTyperDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonGem
        '
        Me.ButtonGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGem.Location = New System.Drawing.Point(116, 188)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 0
        Me.ButtonGem.Text = "&Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonFortryd
        '
        Me.ButtonFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFortryd.Location = New System.Drawing.Point(197, 188)
        Me.ButtonFortryd.Name = "ButtonFortryd"
        Me.ButtonFortryd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFortryd.TabIndex = 1
        Me.ButtonFortryd.Text = "&Fortryd"
        Me.ButtonFortryd.UseVisualStyleBackColor = True
        '
        'DsVagtTyper
        '
        Me.DsVagtTyper.DataSetName = "dsVagtTyper"
        Me.DsVagtTyper.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VagtTyperBindingSource
        '
        Me.VagtTyperBindingSource.DataMember = "VagtTyper"
        Me.VagtTyperBindingSource.DataSource = Me.DsVagtTyper
        '
        'VagtTyperTableAdapter
        '
        Me.VagtTyperTableAdapter.ClearBeforeFill = True
        '
        'VagtTyperDataGridView
        '
        Me.VagtTyperDataGridView.AllowUserToAddRows = False
        Me.VagtTyperDataGridView.AllowUserToDeleteRows = False
        Me.VagtTyperDataGridView.AllowUserToResizeRows = False
        Me.VagtTyperDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VagtTyperDataGridView.AutoGenerateColumns = False
        Me.VagtTyperDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VagtTyperDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1})
        Me.VagtTyperDataGridView.DataSource = Me.VagtTyperBindingSource
        Me.VagtTyperDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.VagtTyperDataGridView.MultiSelect = False
        Me.VagtTyperDataGridView.Name = "VagtTyperDataGridView"
        Me.VagtTyperDataGridView.RowHeadersVisible = False
        Me.VagtTyperDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VagtTyperDataGridView.Size = New System.Drawing.Size(260, 170)
        Me.VagtTyperDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VagtTypeTekst"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vagttype"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LonTimer"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Løntimer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "VagtTypeID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "VagtTypeID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'FormVagtTyper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 223)
        Me.ControlBox = False
        Me.Controls.Add(Me.VagtTyperDataGridView)
        Me.Controls.Add(Me.ButtonFortryd)
        Me.Controls.Add(Me.ButtonGem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormVagtTyper"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vagttyper"
        CType(Me.DsVagtTyper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VagtTyperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VagtTyperDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents ButtonFortryd As System.Windows.Forms.Button
    Friend WithEvents DsVagtTyper As calvaNex.dsVagtTyper
    Friend WithEvents VagtTyperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VagtTyperTableAdapter As calvaNex.dsVagtTyperTableAdapters.VagtTyperTableAdapter
    Friend WithEvents VagtTyperDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
