<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOprydning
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
        Me.DsOprydning = New calvaNex.dsOprydning()
        Me.PrisKode_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrisKode_1TableAdapter = New calvaNex.dsOprydningTableAdapters.PrisKode_1TableAdapter()
        Me.PrisKode_1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RekvirentDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonGem = New System.Windows.Forms.Button()
        Me.ButtonTilret = New System.Windows.Forms.Button()
        Me.ButtonIndlaes = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RekvirentTableAdapter = New calvaNex.dsOprydningTableAdapters.RekvirentTableAdapter()
        CType(Me.DsOprydning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrisKode_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrisKode_1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.RekvirentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsOprydning
        '
        Me.DsOprydning.DataSetName = "dsOprydning"
        Me.DsOprydning.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrisKode_1BindingSource
        '
        Me.PrisKode_1BindingSource.DataMember = "PrisKode-1"
        Me.PrisKode_1BindingSource.DataSource = Me.DsOprydning
        '
        'PrisKode_1TableAdapter
        '
        Me.PrisKode_1TableAdapter.ClearBeforeFill = True
        '
        'PrisKode_1DataGridView
        '
        Me.PrisKode_1DataGridView.AllowUserToAddRows = False
        Me.PrisKode_1DataGridView.AllowUserToDeleteRows = False
        Me.PrisKode_1DataGridView.AllowUserToResizeRows = False
        Me.PrisKode_1DataGridView.AutoGenerateColumns = False
        Me.PrisKode_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrisKode_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.PrisKode_1DataGridView.DataSource = Me.PrisKode_1BindingSource
        Me.PrisKode_1DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.PrisKode_1DataGridView.MultiSelect = False
        Me.PrisKode_1DataGridView.Name = "PrisKode_1DataGridView"
        Me.PrisKode_1DataGridView.ReadOnly = True
        Me.PrisKode_1DataGridView.RowHeadersVisible = False
        Me.PrisKode_1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrisKode_1DataGridView.Size = New System.Drawing.Size(564, 582)
        Me.PrisKode_1DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "KoreTurID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "KoreTurID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Dato"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Dato"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PrisKode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PrisKode"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "FakturaSats"
        Me.DataGridViewTextBoxColumn4.HeaderText = "FakturaSats"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RekvirentIdent"
        Me.DataGridViewTextBoxColumn5.HeaderText = "RekvirentIdent"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1104, 620)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.RekvirentDataGridView)
        Me.TabPage1.Controls.Add(Me.ButtonGem)
        Me.TabPage1.Controls.Add(Me.ButtonTilret)
        Me.TabPage1.Controls.Add(Me.ButtonIndlaes)
        Me.TabPage1.Controls.Add(Me.PrisKode_1DataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1096, 594)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Priskoder"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RekvirentDataGridView
        '
        Me.RekvirentDataGridView.AllowUserToAddRows = False
        Me.RekvirentDataGridView.AllowUserToDeleteRows = False
        Me.RekvirentDataGridView.AllowUserToResizeRows = False
        Me.RekvirentDataGridView.AutoGenerateColumns = False
        Me.RekvirentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RekvirentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.RekvirentDataGridView.DataSource = Me.RekvirentBindingSource
        Me.RekvirentDataGridView.Location = New System.Drawing.Point(576, 6)
        Me.RekvirentDataGridView.MultiSelect = False
        Me.RekvirentDataGridView.Name = "RekvirentDataGridView"
        Me.RekvirentDataGridView.ReadOnly = True
        Me.RekvirentDataGridView.RowHeadersVisible = False
        Me.RekvirentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RekvirentDataGridView.Size = New System.Drawing.Size(514, 553)
        Me.RekvirentDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "RekvirentID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "RekvirentID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Priskode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Priskode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SatsType"
        Me.DataGridViewTextBoxColumn8.HeaderText = "SatsType"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'RekvirentBindingSource
        '
        Me.RekvirentBindingSource.DataMember = "Rekvirent"
        Me.RekvirentBindingSource.DataSource = Me.DsOprydning
        '
        'ButtonGem
        '
        Me.ButtonGem.Location = New System.Drawing.Point(738, 565)
        Me.ButtonGem.Name = "ButtonGem"
        Me.ButtonGem.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGem.TabIndex = 4
        Me.ButtonGem.Text = "Gem"
        Me.ButtonGem.UseVisualStyleBackColor = True
        '
        'ButtonTilret
        '
        Me.ButtonTilret.Location = New System.Drawing.Point(657, 565)
        Me.ButtonTilret.Name = "ButtonTilret"
        Me.ButtonTilret.Size = New System.Drawing.Size(75, 23)
        Me.ButtonTilret.TabIndex = 3
        Me.ButtonTilret.Text = "Tilret"
        Me.ButtonTilret.UseVisualStyleBackColor = True
        '
        'ButtonIndlaes
        '
        Me.ButtonIndlaes.Location = New System.Drawing.Point(576, 565)
        Me.ButtonIndlaes.Name = "ButtonIndlaes"
        Me.ButtonIndlaes.Size = New System.Drawing.Size(75, 23)
        Me.ButtonIndlaes.TabIndex = 2
        Me.ButtonIndlaes.Text = "Indlæs"
        Me.ButtonIndlaes.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1096, 594)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'FormOprydning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1128, 644)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FormOprydning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormOprydning"
        CType(Me.DsOprydning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrisKode_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrisKode_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.RekvirentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsOprydning As calvaNex.dsOprydning
    Friend WithEvents PrisKode_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrisKode_1TableAdapter As calvaNex.dsOprydningTableAdapters.PrisKode_1TableAdapter
    Friend WithEvents PrisKode_1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonIndlaes As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonTilret As System.Windows.Forms.Button
    Friend WithEvents ButtonGem As System.Windows.Forms.Button
    Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RekvirentTableAdapter As calvaNex.dsOprydningTableAdapters.RekvirentTableAdapter
    Friend WithEvents RekvirentDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
