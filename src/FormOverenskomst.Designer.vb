<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOverenskomst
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
        Dim ProvisionLabel As System.Windows.Forms.Label
        Dim BonusProvisionLabel As System.Windows.Forms.Label
        Dim GarantiLonLabel As System.Windows.Forms.Label
        Dim BonusGrenseLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim FerieDagLonLabel As System.Windows.Forms.Label
        Dim UgevagterLabel As System.Windows.Forms.Label
        Dim UgeTimerLabel As System.Windows.Forms.Label
        Dim BonusReduktionLabel As System.Windows.Forms.Label
        Me.OverenskomstDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProvisionLabel1 = New System.Windows.Forms.Label()
        Me.BonusProvisionLabel1 = New System.Windows.Forms.Label()
        Me.GarantiLonLabel1 = New System.Windows.Forms.Label()
        Me.BonusGrenseLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonSletPeriode = New System.Windows.Forms.Button()
        Me.ButtonNyPeriode = New System.Windows.Forms.Button()
        Me.ButtonEditPeriode = New System.Windows.Forms.Button()
        Me.OverenskomstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsOverenskomst = New calvaNex.dsOverenskomst()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverenskomstTableAdapter = New calvaNex.dsOverenskomstTableAdapters.OverenskomstTableAdapter()
        Me.TableAdapterManager = New calvaNex.dsOverenskomstTableAdapters.TableAdapterManager()
        Me.FerieDagLonLabel1 = New System.Windows.Forms.Label()
        Me.UgevagterLabel1 = New System.Windows.Forms.Label()
        Me.UgeTimerLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BonusReduktionLabel1 = New System.Windows.Forms.Label()
        ProvisionLabel = New System.Windows.Forms.Label()
        BonusProvisionLabel = New System.Windows.Forms.Label()
        GarantiLonLabel = New System.Windows.Forms.Label()
        BonusGrenseLabel = New System.Windows.Forms.Label()
        FerieDagLonLabel = New System.Windows.Forms.Label()
        UgevagterLabel = New System.Windows.Forms.Label()
        UgeTimerLabel = New System.Windows.Forms.Label()
        BonusReduktionLabel = New System.Windows.Forms.Label()
        CType(Me.OverenskomstDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OverenskomstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOverenskomst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProvisionLabel
        '
        ProvisionLabel.AutoSize = True
        ProvisionLabel.Location = New System.Drawing.Point(6, 31)
        ProvisionLabel.Name = "ProvisionLabel"
        ProvisionLabel.Size = New System.Drawing.Size(50, 13)
        ProvisionLabel.TabIndex = 2
        ProvisionLabel.Text = "Provision"
        '
        'BonusProvisionLabel
        '
        BonusProvisionLabel.AutoSize = True
        BonusProvisionLabel.Location = New System.Drawing.Point(6, 53)
        BonusProvisionLabel.Name = "BonusProvisionLabel"
        BonusProvisionLabel.Size = New System.Drawing.Size(79, 13)
        BonusProvisionLabel.TabIndex = 4
        BonusProvisionLabel.Text = "Bonusprovision"
        '
        'GarantiLonLabel
        '
        GarantiLonLabel.AutoSize = True
        GarantiLonLabel.Location = New System.Drawing.Point(6, 77)
        GarantiLonLabel.Name = "GarantiLonLabel"
        GarantiLonLabel.Size = New System.Drawing.Size(55, 13)
        GarantiLonLabel.TabIndex = 6
        GarantiLonLabel.Text = "Garantiløn"
        '
        'BonusGrenseLabel
        '
        BonusGrenseLabel.AutoSize = True
        BonusGrenseLabel.Location = New System.Drawing.Point(6, 99)
        BonusGrenseLabel.Name = "BonusGrenseLabel"
        BonusGrenseLabel.Size = New System.Drawing.Size(73, 13)
        BonusGrenseLabel.TabIndex = 8
        BonusGrenseLabel.Text = "Bonusgrænse"
        '
        'OverenskomstDataGridView
        '
        Me.OverenskomstDataGridView.AllowUserToAddRows = False
        Me.OverenskomstDataGridView.AllowUserToDeleteRows = False
        Me.OverenskomstDataGridView.AllowUserToResizeColumns = False
        Me.OverenskomstDataGridView.AllowUserToResizeRows = False
        Me.OverenskomstDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OverenskomstDataGridView.AutoGenerateColumns = False
        Me.OverenskomstDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OverenskomstDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1})
        Me.OverenskomstDataGridView.DataSource = Me.OverenskomstBindingSource
        Me.OverenskomstDataGridView.Location = New System.Drawing.Point(12, 25)
        Me.OverenskomstDataGridView.MultiSelect = False
        Me.OverenskomstDataGridView.Name = "OverenskomstDataGridView"
        Me.OverenskomstDataGridView.ReadOnly = True
        Me.OverenskomstDataGridView.RowHeadersVisible = False
        Me.OverenskomstDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OverenskomstDataGridView.Size = New System.Drawing.Size(180, 276)
        Me.OverenskomstDataGridView.TabIndex = 1
        '
        'ProvisionLabel1
        '
        Me.ProvisionLabel1.AutoSize = True
        Me.ProvisionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "Provision", True))
        Me.ProvisionLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ProvisionLabel1.Location = New System.Drawing.Point(105, 31)
        Me.ProvisionLabel1.Name = "ProvisionLabel1"
        Me.ProvisionLabel1.Size = New System.Drawing.Size(39, 13)
        Me.ProvisionLabel1.TabIndex = 3
        Me.ProvisionLabel1.Text = "Label1"
        '
        'BonusProvisionLabel1
        '
        Me.BonusProvisionLabel1.AutoSize = True
        Me.BonusProvisionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "BonusProvision", True))
        Me.BonusProvisionLabel1.ForeColor = System.Drawing.Color.Blue
        Me.BonusProvisionLabel1.Location = New System.Drawing.Point(105, 53)
        Me.BonusProvisionLabel1.Name = "BonusProvisionLabel1"
        Me.BonusProvisionLabel1.Size = New System.Drawing.Size(39, 13)
        Me.BonusProvisionLabel1.TabIndex = 5
        Me.BonusProvisionLabel1.Text = "Label1"
        '
        'GarantiLonLabel1
        '
        Me.GarantiLonLabel1.AutoSize = True
        Me.GarantiLonLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "GarantiLon", True))
        Me.GarantiLonLabel1.ForeColor = System.Drawing.Color.Blue
        Me.GarantiLonLabel1.Location = New System.Drawing.Point(105, 77)
        Me.GarantiLonLabel1.Name = "GarantiLonLabel1"
        Me.GarantiLonLabel1.Size = New System.Drawing.Size(39, 13)
        Me.GarantiLonLabel1.TabIndex = 7
        Me.GarantiLonLabel1.Text = "Label1"
        '
        'BonusGrenseLabel1
        '
        Me.BonusGrenseLabel1.AutoSize = True
        Me.BonusGrenseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "BonusGrense", True))
        Me.BonusGrenseLabel1.ForeColor = System.Drawing.Color.Blue
        Me.BonusGrenseLabel1.Location = New System.Drawing.Point(105, 99)
        Me.BonusGrenseLabel1.Name = "BonusGrenseLabel1"
        Me.BonusGrenseLabel1.Size = New System.Drawing.Size(39, 13)
        Me.BonusGrenseLabel1.TabIndex = 9
        Me.BonusGrenseLabel1.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Overenskomstperioder"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(BonusReduktionLabel)
        Me.GroupBox1.Controls.Add(Me.BonusReduktionLabel1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(FerieDagLonLabel)
        Me.GroupBox1.Controls.Add(Me.FerieDagLonLabel1)
        Me.GroupBox1.Controls.Add(Me.ButtonSletPeriode)
        Me.GroupBox1.Controls.Add(Me.ButtonNyPeriode)
        Me.GroupBox1.Controls.Add(ProvisionLabel)
        Me.GroupBox1.Controls.Add(Me.ButtonEditPeriode)
        Me.GroupBox1.Controls.Add(Me.ProvisionLabel1)
        Me.GroupBox1.Controls.Add(BonusProvisionLabel)
        Me.GroupBox1.Controls.Add(Me.GarantiLonLabel1)
        Me.GroupBox1.Controls.Add(Me.BonusProvisionLabel1)
        Me.GroupBox1.Controls.Add(BonusGrenseLabel)
        Me.GroupBox1.Controls.Add(GarantiLonLabel)
        Me.GroupBox1.Controls.Add(Me.BonusGrenseLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(198, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(292, 276)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Satser"
        '
        'ButtonSletPeriode
        '
        Me.ButtonSletPeriode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSletPeriode.Enabled = False
        Me.ButtonSletPeriode.Location = New System.Drawing.Point(211, 247)
        Me.ButtonSletPeriode.Name = "ButtonSletPeriode"
        Me.ButtonSletPeriode.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSletPeriode.TabIndex = 16
        Me.ButtonSletPeriode.Text = "&Slet"
        Me.ButtonSletPeriode.UseVisualStyleBackColor = True
        Me.ButtonSletPeriode.Visible = False
        '
        'ButtonNyPeriode
        '
        Me.ButtonNyPeriode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNyPeriode.Enabled = False
        Me.ButtonNyPeriode.Location = New System.Drawing.Point(50, 247)
        Me.ButtonNyPeriode.Name = "ButtonNyPeriode"
        Me.ButtonNyPeriode.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNyPeriode.TabIndex = 15
        Me.ButtonNyPeriode.Text = "&Ny"
        Me.ButtonNyPeriode.UseVisualStyleBackColor = True
        Me.ButtonNyPeriode.Visible = False
        '
        'ButtonEditPeriode
        '
        Me.ButtonEditPeriode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEditPeriode.Enabled = False
        Me.ButtonEditPeriode.Location = New System.Drawing.Point(131, 247)
        Me.ButtonEditPeriode.Name = "ButtonEditPeriode"
        Me.ButtonEditPeriode.Size = New System.Drawing.Size(75, 23)
        Me.ButtonEditPeriode.TabIndex = 14
        Me.ButtonEditPeriode.Text = "&Rediger"
        Me.ButtonEditPeriode.UseVisualStyleBackColor = True
        Me.ButtonEditPeriode.Visible = False
        '
        'OverenskomstBindingSource
        '
        Me.OverenskomstBindingSource.DataMember = "Overenskomst"
        Me.OverenskomstBindingSource.DataSource = Me.DsOverenskomst
        '
        'DsOverenskomst
        '
        Me.DsOverenskomst.DataSetName = "dsOverenskomst"
        Me.DsOverenskomst.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "StartDato"
        DataGridViewCellStyle1.Format = "d"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Startdato"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SlutDato"
        DataGridViewCellStyle2.Format = "d"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Slutdato"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OverenskomstID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OverenskomstID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'OverenskomstTableAdapter
        '
        Me.OverenskomstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = calvaNex.dsOverenskomstTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FerieDagLonLabel
        '
        FerieDagLonLabel.AutoSize = True
        FerieDagLonLabel.Location = New System.Drawing.Point(6, 143)
        FerieDagLonLabel.Name = "FerieDagLonLabel"
        FerieDagLonLabel.Size = New System.Drawing.Size(93, 13)
        FerieDagLonLabel.TabIndex = 16
        FerieDagLonLabel.Text = "Afregning feriedag"
        '
        'FerieDagLonLabel1
        '
        Me.FerieDagLonLabel1.AutoSize = True
        Me.FerieDagLonLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "FerieDagLon", True))
        Me.FerieDagLonLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FerieDagLonLabel1.Location = New System.Drawing.Point(105, 143)
        Me.FerieDagLonLabel1.Name = "FerieDagLonLabel1"
        Me.FerieDagLonLabel1.Size = New System.Drawing.Size(39, 13)
        Me.FerieDagLonLabel1.TabIndex = 17
        Me.FerieDagLonLabel1.Text = "Label2"
        '
        'UgevagterLabel
        '
        UgevagterLabel.AutoSize = True
        UgevagterLabel.Location = New System.Drawing.Point(6, 26)
        UgevagterLabel.Name = "UgevagterLabel"
        UgevagterLabel.Size = New System.Drawing.Size(38, 13)
        UgevagterLabel.TabIndex = 17
        UgevagterLabel.Text = "Vagter"
        '
        'UgevagterLabel1
        '
        Me.UgevagterLabel1.AutoSize = True
        Me.UgevagterLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "Ugevagter", True))
        Me.UgevagterLabel1.ForeColor = System.Drawing.Color.Blue
        Me.UgevagterLabel1.Location = New System.Drawing.Point(96, 26)
        Me.UgevagterLabel1.Name = "UgevagterLabel1"
        Me.UgevagterLabel1.Size = New System.Drawing.Size(39, 13)
        Me.UgevagterLabel1.TabIndex = 18
        Me.UgevagterLabel1.Text = "Label2"
        '
        'UgeTimerLabel
        '
        UgeTimerLabel.AutoSize = True
        UgeTimerLabel.Location = New System.Drawing.Point(6, 48)
        UgeTimerLabel.Name = "UgeTimerLabel"
        UgeTimerLabel.Size = New System.Drawing.Size(33, 13)
        UgeTimerLabel.TabIndex = 18
        UgeTimerLabel.Text = "Timer"
        '
        'UgeTimerLabel1
        '
        Me.UgeTimerLabel1.AutoSize = True
        Me.UgeTimerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "UgeTimer", True))
        Me.UgeTimerLabel1.ForeColor = System.Drawing.Color.Blue
        Me.UgeTimerLabel1.Location = New System.Drawing.Point(96, 48)
        Me.UgeTimerLabel1.Name = "UgeTimerLabel1"
        Me.UgeTimerLabel1.Size = New System.Drawing.Size(39, 13)
        Me.UgeTimerLabel1.TabIndex = 19
        Me.UgeTimerLabel1.Text = "Label2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(UgevagterLabel)
        Me.GroupBox2.Controls.Add(UgeTimerLabel)
        Me.GroupBox2.Controls.Add(Me.UgevagterLabel1)
        Me.GroupBox2.Controls.Add(Me.UgeTimerLabel1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 73)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Arbejdstid pr. uge"
        '
        'BonusReduktionLabel
        '
        BonusReduktionLabel.AutoSize = True
        BonusReduktionLabel.Location = New System.Drawing.Point(6, 121)
        BonusReduktionLabel.Name = "BonusReduktionLabel"
        BonusReduktionLabel.Size = New System.Drawing.Size(81, 13)
        BonusReduktionLabel.TabIndex = 20
        BonusReduktionLabel.Text = "Bonusreduktion"
        '
        'BonusReduktionLabel1
        '
        Me.BonusReduktionLabel1.AutoSize = True
        Me.BonusReduktionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OverenskomstBindingSource, "BonusReduktion", True))
        Me.BonusReduktionLabel1.ForeColor = System.Drawing.Color.Blue
        Me.BonusReduktionLabel1.Location = New System.Drawing.Point(105, 121)
        Me.BonusReduktionLabel1.Name = "BonusReduktionLabel1"
        Me.BonusReduktionLabel1.Size = New System.Drawing.Size(39, 13)
        Me.BonusReduktionLabel1.TabIndex = 21
        Me.BonusReduktionLabel1.Text = "Label2"
        '
        'FormOverenskomst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 313)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OverenskomstDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOverenskomst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Overenskomst"
        CType(Me.OverenskomstDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OverenskomstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOverenskomst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsOverenskomst As calvaNex.dsOverenskomst
    Friend WithEvents OverenskomstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OverenskomstTableAdapter As calvaNex.dsOverenskomstTableAdapters.OverenskomstTableAdapter
    Friend WithEvents OverenskomstDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProvisionLabel1 As System.Windows.Forms.Label
    Friend WithEvents BonusProvisionLabel1 As System.Windows.Forms.Label
    Friend WithEvents GarantiLonLabel1 As System.Windows.Forms.Label
    Friend WithEvents BonusGrenseLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSletPeriode As System.Windows.Forms.Button
    Friend WithEvents ButtonNyPeriode As System.Windows.Forms.Button
    Friend WithEvents ButtonEditPeriode As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UgevagterLabel1 As System.Windows.Forms.Label
    Friend WithEvents UgeTimerLabel1 As System.Windows.Forms.Label
    Friend WithEvents FerieDagLonLabel1 As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager As calvaNex.dsOverenskomstTableAdapters.TableAdapterManager
    Friend WithEvents BonusReduktionLabel1 As System.Windows.Forms.Label
End Class
