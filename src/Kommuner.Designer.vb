<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kommuner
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
        Me.KommunerDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.KommuneNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KommuneNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KommunerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKommuner = New calvaNex.dsKommuner()
        Me.KommunerTableAdapter = New calvaNex.dsKommunerTableAdapters.KommunerTableAdapter()
        Me.btnFortryd = New System.Windows.Forms.Button()
        Me.btnGem = New System.Windows.Forms.Button()
        CType(Me.KommunerDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKommuner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KommunerDataGridView1
        '
        Me.KommunerDataGridView1.AllowUserToResizeColumns = False
        Me.KommunerDataGridView1.AllowUserToResizeRows = False
        Me.KommunerDataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KommunerDataGridView1.AutoGenerateColumns = False
        Me.KommunerDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KommunerDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KommuneNrDataGridViewTextBoxColumn, Me.KommuneNavnDataGridViewTextBoxColumn})
        Me.KommunerDataGridView1.DataSource = Me.KommunerBindingSource
        Me.KommunerDataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.KommunerDataGridView1.MultiSelect = False
        Me.KommunerDataGridView1.Name = "KommunerDataGridView1"
        Me.KommunerDataGridView1.RowHeadersWidth = 25
        Me.KommunerDataGridView1.Size = New System.Drawing.Size(328, 515)
        Me.KommunerDataGridView1.TabIndex = 2
        '
        'KommuneNrDataGridViewTextBoxColumn
        '
        Me.KommuneNrDataGridViewTextBoxColumn.DataPropertyName = "KommuneNr"
        Me.KommuneNrDataGridViewTextBoxColumn.HeaderText = "Kommunenummer"
        Me.KommuneNrDataGridViewTextBoxColumn.Name = "KommuneNrDataGridViewTextBoxColumn"
        '
        'KommuneNavnDataGridViewTextBoxColumn
        '
        Me.KommuneNavnDataGridViewTextBoxColumn.DataPropertyName = "KommuneNavn"
        Me.KommuneNavnDataGridViewTextBoxColumn.HeaderText = "Kommunenavn"
        Me.KommuneNavnDataGridViewTextBoxColumn.Name = "KommuneNavnDataGridViewTextBoxColumn"
        Me.KommuneNavnDataGridViewTextBoxColumn.Width = 200
        '
        'KommunerBindingSource
        '
        Me.KommunerBindingSource.DataMember = "Kommuner"
        Me.KommunerBindingSource.DataSource = Me.DsKommuner
        '
        'DsKommuner
        '
        Me.DsKommuner.DataSetName = "dsKommuner"
        Me.DsKommuner.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KommunerTableAdapter
        '
        Me.KommunerTableAdapter.ClearBeforeFill = True
        '
        'btnFortryd
        '
        Me.btnFortryd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFortryd.Location = New System.Drawing.Point(154, 533)
        Me.btnFortryd.Name = "btnFortryd"
        Me.btnFortryd.Size = New System.Drawing.Size(90, 23)
        Me.btnFortryd.TabIndex = 3
        Me.btnFortryd.Text = "&Fortryd"
        Me.btnFortryd.UseVisualStyleBackColor = True
        '
        'btnGem
        '
        Me.btnGem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGem.Location = New System.Drawing.Point(250, 533)
        Me.btnGem.Name = "btnGem"
        Me.btnGem.Size = New System.Drawing.Size(90, 23)
        Me.btnGem.TabIndex = 4
        Me.btnGem.Text = "&Gem"
        Me.btnGem.UseVisualStyleBackColor = True
        '
        'Kommuner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 568)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnGem)
        Me.Controls.Add(Me.btnFortryd)
        Me.Controls.Add(Me.KommunerDataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Kommuner"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kommuner"
        CType(Me.KommunerDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KommunerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKommuner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KommunerDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DsKommuner As calvaNex.dsKommuner
    Friend WithEvents KommunerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KommunerTableAdapter As calvaNex.dsKommunerTableAdapters.KommunerTableAdapter
    Friend WithEvents KommuneNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KommuneNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnFortryd As System.Windows.Forms.Button
    Friend WithEvents btnGem As System.Windows.Forms.Button
End Class
