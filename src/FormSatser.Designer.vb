<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSatser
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonLuk = New System.Windows.Forms.Button()
        Me.SatsTyperDataGridView = New System.Windows.Forms.DataGridView()
        Me.SatsType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatsTypeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatsTyperBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSatser = New calvaNex.dsSatser()
        Me.SatserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatsID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbProvision = New System.Windows.Forms.RadioButton()
        Me.rbAfregning = New System.Windows.Forms.RadioButton()
        Me.rbFakturering = New System.Windows.Forms.RadioButton()
        Me.ButtonRenameSatsType = New System.Windows.Forms.Button()
        Me.ButtonOpretSatsType = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonRedigerSats = New System.Windows.Forms.Button()
        Me.ButtonSletSats = New System.Windows.Forms.Button()
        Me.ButtonNySats = New System.Windows.Forms.Button()
        Me.SatsTyperTableAdapter = New calvaNex.dsSatserTableAdapters.SatsTyperTableAdapter()
        Me.SatserTableAdapter = New calvaNex.dsSatserTableAdapters.SatserTableAdapter()
        CType(Me.SatsTyperDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatsTyperBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSatser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonLuk
        '
        Me.ButtonLuk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLuk.Location = New System.Drawing.Point(549, 400)
        Me.ButtonLuk.Name = "ButtonLuk"
        Me.ButtonLuk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLuk.TabIndex = 0
        Me.ButtonLuk.Text = "&Luk"
        Me.ButtonLuk.UseVisualStyleBackColor = True
        '
        'SatsTyperDataGridView
        '
        Me.SatsTyperDataGridView.AllowUserToAddRows = False
        Me.SatsTyperDataGridView.AllowUserToDeleteRows = False
        Me.SatsTyperDataGridView.AllowUserToResizeColumns = False
        Me.SatsTyperDataGridView.AllowUserToResizeRows = False
        Me.SatsTyperDataGridView.AutoGenerateColumns = False
        Me.SatsTyperDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SatsTyperDataGridView.ColumnHeadersVisible = False
        Me.SatsTyperDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SatsType, Me.SatsTypeID})
        Me.SatsTyperDataGridView.DataSource = Me.SatsTyperBindingSource
        Me.SatsTyperDataGridView.Location = New System.Drawing.Point(6, 42)
        Me.SatsTyperDataGridView.MultiSelect = False
        Me.SatsTyperDataGridView.Name = "SatsTyperDataGridView"
        Me.SatsTyperDataGridView.ReadOnly = True
        Me.SatsTyperDataGridView.RowHeadersVisible = False
        Me.SatsTyperDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SatsTyperDataGridView.Size = New System.Drawing.Size(320, 293)
        Me.SatsTyperDataGridView.TabIndex = 2
        '
        'SatsType
        '
        Me.SatsType.DataPropertyName = "Satstype"
        Me.SatsType.HeaderText = "Satstype"
        Me.SatsType.Name = "SatsType"
        Me.SatsType.ReadOnly = True
        Me.SatsType.Width = 300
        '
        'SatsTypeID
        '
        Me.SatsTypeID.DataPropertyName = "SatsTypeID"
        Me.SatsTypeID.HeaderText = "SatsTypeID"
        Me.SatsTypeID.Name = "SatsTypeID"
        Me.SatsTypeID.ReadOnly = True
        Me.SatsTypeID.Visible = False
        '
        'SatsTyperBindingSource
        '
        Me.SatsTyperBindingSource.DataMember = "SatsTyper"
        Me.SatsTyperBindingSource.DataSource = Me.DsSatser
        '
        'DsSatser
        '
        Me.DsSatser.DataSetName = "dsSatser"
        Me.DsSatser.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SatserDataGridView
        '
        Me.SatserDataGridView.AllowUserToAddRows = False
        Me.SatserDataGridView.AllowUserToDeleteRows = False
        Me.SatserDataGridView.AllowUserToResizeColumns = False
        Me.SatserDataGridView.AllowUserToResizeRows = False
        Me.SatserDataGridView.AutoGenerateColumns = False
        Me.SatserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SatserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn3, Me.SatsID})
        Me.SatserDataGridView.DataSource = Me.SatserBindingSource
        Me.SatserDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.SatserDataGridView.MultiSelect = False
        Me.SatserDataGridView.Name = "SatserDataGridView"
        Me.SatserDataGridView.ReadOnly = True
        Me.SatserDataGridView.RowHeadersVisible = False
        Me.SatserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SatserDataGridView.Size = New System.Drawing.Size(260, 316)
        Me.SatserDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Fra"
        DataGridViewCellStyle1.Format = "d"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fra"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Til"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Til"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Sats"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Sats"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SatsType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SatsType"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'SatsID
        '
        Me.SatsID.DataPropertyName = "SatsID"
        Me.SatsID.HeaderText = "SatsID"
        Me.SatsID.Name = "SatsID"
        Me.SatsID.ReadOnly = True
        Me.SatsID.Visible = False
        '
        'SatserBindingSource
        '
        Me.SatserBindingSource.DataMember = "Satser"
        Me.SatserBindingSource.DataSource = Me.DsSatser
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbProvision)
        Me.GroupBox1.Controls.Add(Me.rbAfregning)
        Me.GroupBox1.Controls.Add(Me.rbFakturering)
        Me.GroupBox1.Controls.Add(Me.ButtonRenameSatsType)
        Me.GroupBox1.Controls.Add(Me.ButtonOpretSatsType)
        Me.GroupBox1.Controls.Add(Me.SatsTyperDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(333, 370)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Satstyper"
        '
        'rbProvision
        '
        Me.rbProvision.AutoSize = True
        Me.rbProvision.Location = New System.Drawing.Point(257, 19)
        Me.rbProvision.Name = "rbProvision"
        Me.rbProvision.Size = New System.Drawing.Size(68, 17)
        Me.rbProvision.TabIndex = 7
        Me.rbProvision.Text = "Provision"
        Me.rbProvision.UseVisualStyleBackColor = True
        '
        'rbAfregning
        '
        Me.rbAfregning.AutoSize = True
        Me.rbAfregning.Location = New System.Drawing.Point(116, 19)
        Me.rbAfregning.Name = "rbAfregning"
        Me.rbAfregning.Size = New System.Drawing.Size(109, 17)
        Me.rbAfregning.TabIndex = 6
        Me.rbAfregning.Text = "Chaufførafregning"
        Me.rbAfregning.UseVisualStyleBackColor = True
        '
        'rbFakturering
        '
        Me.rbFakturering.AutoSize = True
        Me.rbFakturering.Checked = True
        Me.rbFakturering.Location = New System.Drawing.Point(6, 19)
        Me.rbFakturering.Name = "rbFakturering"
        Me.rbFakturering.Size = New System.Drawing.Size(78, 17)
        Me.rbFakturering.TabIndex = 5
        Me.rbFakturering.TabStop = True
        Me.rbFakturering.Text = "Fakturering"
        Me.rbFakturering.UseVisualStyleBackColor = True
        '
        'ButtonRenameSatsType
        '
        Me.ButtonRenameSatsType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRenameSatsType.Location = New System.Drawing.Point(252, 341)
        Me.ButtonRenameSatsType.Name = "ButtonRenameSatsType"
        Me.ButtonRenameSatsType.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRenameSatsType.TabIndex = 4
        Me.ButtonRenameSatsType.Text = "Om&døb"
        Me.ButtonRenameSatsType.UseVisualStyleBackColor = True
        '
        'ButtonOpretSatsType
        '
        Me.ButtonOpretSatsType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpretSatsType.Location = New System.Drawing.Point(171, 341)
        Me.ButtonOpretSatsType.Name = "ButtonOpretSatsType"
        Me.ButtonOpretSatsType.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOpretSatsType.TabIndex = 3
        Me.ButtonOpretSatsType.Text = "&Opret"
        Me.ButtonOpretSatsType.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonRedigerSats)
        Me.GroupBox2.Controls.Add(Me.ButtonSletSats)
        Me.GroupBox2.Controls.Add(Me.ButtonNySats)
        Me.GroupBox2.Controls.Add(Me.SatserDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(351, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 370)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Satser"
        '
        'ButtonRedigerSats
        '
        Me.ButtonRedigerSats.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRedigerSats.Location = New System.Drawing.Point(110, 341)
        Me.ButtonRedigerSats.Name = "ButtonRedigerSats"
        Me.ButtonRedigerSats.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRedigerSats.TabIndex = 7
        Me.ButtonRedigerSats.Text = "Redigér sats"
        Me.ButtonRedigerSats.UseVisualStyleBackColor = True
        '
        'ButtonSletSats
        '
        Me.ButtonSletSats.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletSats.Location = New System.Drawing.Point(191, 341)
        Me.ButtonSletSats.Name = "ButtonSletSats"
        Me.ButtonSletSats.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletSats.TabIndex = 6
        Me.ButtonSletSats.Text = "&Slet sats"
        Me.ButtonSletSats.UseVisualStyleBackColor = True
        '
        'ButtonNySats
        '
        Me.ButtonNySats.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNySats.Location = New System.Drawing.Point(29, 341)
        Me.ButtonNySats.Name = "ButtonNySats"
        Me.ButtonNySats.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNySats.TabIndex = 5
        Me.ButtonNySats.Text = "&Ny sats"
        Me.ButtonNySats.UseVisualStyleBackColor = True
        '
        'SatsTyperTableAdapter
        '
        Me.SatsTyperTableAdapter.ClearBeforeFill = True
        '
        'SatserTableAdapter
        '
        Me.SatserTableAdapter.ClearBeforeFill = True
        '
        'FormSatser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonLuk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormSatser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satser"
        CType(Me.SatsTyperDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatsTyperBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSatser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonLuk As System.Windows.Forms.Button
    Friend WithEvents DsSatser As calvaNex.dsSatser
    Friend WithEvents SatsTyperBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SatsTyperTableAdapter As calvaNex.dsSatserTableAdapters.SatsTyperTableAdapter
    Friend WithEvents SatsTyperDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SatserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SatserTableAdapter As calvaNex.dsSatserTableAdapters.SatserTableAdapter
    Friend WithEvents SatserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRenameSatsType As System.Windows.Forms.Button
    Friend WithEvents ButtonOpretSatsType As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRedigerSats As System.Windows.Forms.Button
    Friend WithEvents ButtonSletSats As System.Windows.Forms.Button
    Friend WithEvents ButtonNySats As System.Windows.Forms.Button
    Friend WithEvents SatsType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatsTypeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatsID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rbProvision As System.Windows.Forms.RadioButton
    Friend WithEvents rbAfregning As System.Windows.Forms.RadioButton
    Friend WithEvents rbFakturering As System.Windows.Forms.RadioButton
End Class
