<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNyChauffor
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
        Me.ButtonOpret = New System.Windows.Forms.Button()
        Me.ButtoFortryd = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DeaktChaufforDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeaktChaufforBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNyChauffor = New calvaNex.dsNyChauffor()
        Me.ButtonAktiver = New System.Windows.Forms.Button()
        Me.DeaktChaufforTableAdapter = New calvaNex.dsNyChaufforTableAdapters.DeaktChaufforTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DeaktChaufforDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeaktChaufforBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNyChauffor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonOpret
        '
        Me.ButtonOpret.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpret.Location = New System.Drawing.Point(267, 66)
        Me.ButtonOpret.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ButtonOpret.Name = "ButtonOpret"
        Me.ButtonOpret.Size = New System.Drawing.Size(56, 23)
        Me.ButtonOpret.TabIndex = 0
        Me.ButtonOpret.Text = "&Opret"
        Me.ButtonOpret.UseVisualStyleBackColor = True
        '
        'ButtoFortryd
        '
        Me.ButtoFortryd.Location = New System.Drawing.Point(286, 255)
        Me.ButtoFortryd.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ButtoFortryd.Name = "ButtoFortryd"
        Me.ButtoFortryd.Size = New System.Drawing.Size(56, 23)
        Me.ButtoFortryd.TabIndex = 1
        Me.ButtoFortryd.Text = "&Luk"
        Me.ButtoFortryd.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 10)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(335, 240)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.ButtonOpret)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage1.Size = New System.Drawing.Size(327, 214)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Opret ny chauffør"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Navn"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(7, 32)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(316, 20)
        Me.TextBox1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.DeaktChaufforDataGridView)
        Me.TabPage2.Controls.Add(Me.ButtonAktiver)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Size = New System.Drawing.Size(327, 214)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Aktivér eksisterende"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DeaktChaufforDataGridView
        '
        Me.DeaktChaufforDataGridView.AllowUserToAddRows = False
        Me.DeaktChaufforDataGridView.AllowUserToDeleteRows = False
        Me.DeaktChaufforDataGridView.AllowUserToResizeColumns = False
        Me.DeaktChaufforDataGridView.AllowUserToResizeRows = False
        Me.DeaktChaufforDataGridView.AutoGenerateColumns = False
        Me.DeaktChaufforDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeaktChaufforDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.DeaktChaufforDataGridView.DataSource = Me.DeaktChaufforBindingSource
        Me.DeaktChaufforDataGridView.Location = New System.Drawing.Point(4, 5)
        Me.DeaktChaufforDataGridView.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DeaktChaufforDataGridView.MultiSelect = False
        Me.DeaktChaufforDataGridView.Name = "DeaktChaufforDataGridView"
        Me.DeaktChaufforDataGridView.ReadOnly = True
        Me.DeaktChaufforDataGridView.RowHeadersVisible = False
        Me.DeaktChaufforDataGridView.RowTemplate.Height = 24
        Me.DeaktChaufforDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DeaktChaufforDataGridView.Size = New System.Drawing.Size(320, 180)
        Me.DeaktChaufforDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ChaufforNavn"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ChaufforID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ChaufforID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DeaktChaufforBindingSource
        '
        Me.DeaktChaufforBindingSource.DataMember = "DeaktChauffor"
        Me.DeaktChaufforBindingSource.DataSource = Me.DsNyChauffor
        '
        'DsNyChauffor
        '
        Me.DsNyChauffor.DataSetName = "dsNyChauffor"
        Me.DsNyChauffor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonAktiver
        '
        Me.ButtonAktiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAktiver.Location = New System.Drawing.Point(268, 189)
        Me.ButtonAktiver.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ButtonAktiver.Name = "ButtonAktiver"
        Me.ButtonAktiver.Size = New System.Drawing.Size(56, 23)
        Me.ButtonAktiver.TabIndex = 0
        Me.ButtonAktiver.Text = "Aktivér"
        Me.ButtonAktiver.UseVisualStyleBackColor = True
        '
        'DeaktChaufforTableAdapter
        '
        Me.DeaktChaufforTableAdapter.ClearBeforeFill = True
        '
        'FormNyChauffor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 289)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtoFortryd)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "FormNyChauffor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ny chauffør"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DeaktChaufforDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeaktChaufforBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNyChauffor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonOpret As Button
    Friend WithEvents ButtoFortryd As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ButtonAktiver As Button
    Friend WithEvents DsNyChauffor As dsNyChauffor
    Friend WithEvents DeaktChaufforBindingSource As BindingSource
    Friend WithEvents DeaktChaufforTableAdapter As dsNyChaufforTableAdapters.DeaktChaufforTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DeaktChaufforDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
End Class
