<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUgePlan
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PlannedToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ButtonXpandPassagerer = New System.Windows.Forms.ToolStripButton()
        Me.ButtonXpandTure = New System.Windows.Forms.ToolStripButton()
        Me.ButtonXpandVogne = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonExcel = New System.Windows.Forms.ToolStripButton()
        Me.ButtonPDF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonSletTur = New System.Windows.Forms.ToolStripButton()
        Me.ButtonEditPassager = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonKontantPris = New System.Windows.Forms.ToolStripButton()
        Me.TreeViewKorePlan = New System.Windows.Forms.TreeView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PassagerToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ButtonSletPassager = New System.Windows.Forms.ToolStripButton()
        Me.ButtonOpretPassager = New System.Windows.Forms.ToolStripButton()
        Me.ButtonRedigerPassager = New System.Windows.Forms.ToolStripButton()
        Me.TreeViewIkkePlanlagte = New System.Windows.Forms.TreeView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GrpToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ButtonEditPass = New System.Windows.Forms.ToolStripButton()
        Me.TreeViewGrupper = New System.Windows.Forms.TreeView()
        Me.ButtonClearSoeg = New System.Windows.Forms.Button()
        Me.ButtonSoeg = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxUgedag = New System.Windows.Forms.ComboBox()
        Me.UgedagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUgePlan = New calvaNex.dsUgePlan()
        Me.UgedagTableAdapter = New calvaNex.dsUgePlanTableAdapters.UgedagTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveUgePlan = New System.Windows.Forms.SaveFileDialog()
        Me.VagtTableAdapter1 = New calvaNex.VagtPlanTableAdapters.VagtTableAdapter()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PlannedToolStrip.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PassagerToolStrip.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GrpToolStrip.SuspendLayout()
        CType(Me.UgedagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUgePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 37)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1364, 614)
        Me.SplitContainer1.SplitterDistance = 649
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PlannedToolStrip)
        Me.GroupBox1.Controls.Add(Me.TreeViewKorePlan)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(647, 612)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Køreplan"
        '
        'PlannedToolStrip
        '
        Me.PlannedToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PlannedToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonXpandPassagerer, Me.ButtonXpandTure, Me.ButtonXpandVogne, Me.ToolStripSeparator3, Me.ButtonExcel, Me.ButtonPDF, Me.ToolStripSeparator1, Me.ButtonSletTur, Me.ButtonEditPassager, Me.ToolStripSeparator2, Me.ButtonKontantPris})
        Me.PlannedToolStrip.Location = New System.Drawing.Point(3, 16)
        Me.PlannedToolStrip.Name = "PlannedToolStrip"
        Me.PlannedToolStrip.Size = New System.Drawing.Size(641, 25)
        Me.PlannedToolStrip.TabIndex = 10
        Me.PlannedToolStrip.Text = "ToolStrip1"
        '
        'ButtonXpandPassagerer
        '
        Me.ButtonXpandPassagerer.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonXpandPassagerer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonXpandPassagerer.Image = My.Resources.Resources.Person
        Me.ButtonXpandPassagerer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonXpandPassagerer.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonXpandPassagerer.Name = "ButtonXpandPassagerer"
        Me.ButtonXpandPassagerer.Size = New System.Drawing.Size(23, 22)
        Me.ButtonXpandPassagerer.Text = "Vis passagerer"
        '
        'ButtonXpandTure
        '
        Me.ButtonXpandTure.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonXpandTure.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonXpandTure.Image = My.Resources.Resources.Grp
        Me.ButtonXpandTure.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonXpandTure.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonXpandTure.Name = "ButtonXpandTure"
        Me.ButtonXpandTure.Size = New System.Drawing.Size(23, 22)
        Me.ButtonXpandTure.Text = "Vis ture"
        '
        'ButtonXpandVogne
        '
        Me.ButtonXpandVogne.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonXpandVogne.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonXpandVogne.Image = My.Resources.Resources.Bil2
        Me.ButtonXpandVogne.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonXpandVogne.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonXpandVogne.Name = "ButtonXpandVogne"
        Me.ButtonXpandVogne.Size = New System.Drawing.Size(23, 22)
        Me.ButtonXpandVogne.Text = "Vis vogne"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ButtonExcel
        '
        Me.ButtonExcel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonExcel.Image = My.Resources.Resources.Excel
        Me.ButtonExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonExcel.Name = "ButtonExcel"
        Me.ButtonExcel.Size = New System.Drawing.Size(23, 22)
        Me.ButtonExcel.Text = "Eksportér til Excel"
        Me.ButtonExcel.Visible = False
        '
        'ButtonPDF
        '
        Me.ButtonPDF.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonPDF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonPDF.Image = My.Resources.Resources.adobe
        Me.ButtonPDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonPDF.Name = "ButtonPDF"
        Me.ButtonPDF.Size = New System.Drawing.Size(23, 22)
        Me.ButtonPDF.Text = "Eksportér til PDF"
        Me.ButtonPDF.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator1.Visible = False
        '
        'ButtonSletTur
        '
        Me.ButtonSletTur.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonSletTur.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSletTur.Enabled = False
        Me.ButtonSletTur.Image = My.Resources.Resources.deleteDocument
        Me.ButtonSletTur.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSletTur.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonSletTur.Name = "ButtonSletTur"
        Me.ButtonSletTur.Size = New System.Drawing.Size(23, 22)
        Me.ButtonSletTur.Text = "Slet tur"
        '
        'ButtonEditPassager
        '
        Me.ButtonEditPassager.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonEditPassager.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonEditPassager.Enabled = False
        Me.ButtonEditPassager.Image = My.Resources.Resources.editDocument
        Me.ButtonEditPassager.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonEditPassager.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonEditPassager.Name = "ButtonEditPassager"
        Me.ButtonEditPassager.Size = New System.Drawing.Size(23, 22)
        Me.ButtonEditPassager.Text = "Redigér tur / passager"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ButtonKontantPris
        '
        Me.ButtonKontantPris.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonKontantPris.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonKontantPris.Image = My.Resources.Resources.Penge
        Me.ButtonKontantPris.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonKontantPris.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonKontantPris.Name = "ButtonKontantPris"
        Me.ButtonKontantPris.Size = New System.Drawing.Size(23, 22)
        Me.ButtonKontantPris.Text = "Prissætning"
        '
        'TreeViewKorePlan
        '
        Me.TreeViewKorePlan.AllowDrop = True
        Me.TreeViewKorePlan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TreeViewKorePlan.BackColor = System.Drawing.SystemColors.Window
        Me.TreeViewKorePlan.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeViewKorePlan.HideSelection = False
        Me.TreeViewKorePlan.HotTracking = True
        Me.TreeViewKorePlan.Indent = 21
        Me.TreeViewKorePlan.Location = New System.Drawing.Point(3, 44)
        Me.TreeViewKorePlan.Name = "TreeViewKorePlan"
        Me.TreeViewKorePlan.Size = New System.Drawing.Size(643, 565)
        Me.TreeViewKorePlan.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer2.Size = New System.Drawing.Size(711, 614)
        Me.SplitContainer2.SplitterDistance = 284
        Me.SplitContainer2.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PassagerToolStrip)
        Me.GroupBox2.Controls.Add(Me.TreeViewIkkePlanlagte)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(709, 282)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ikke planlagte"
        '
        'PassagerToolStrip
        '
        Me.PassagerToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PassagerToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonSletPassager, Me.ButtonOpretPassager, Me.ButtonRedigerPassager})
        Me.PassagerToolStrip.Location = New System.Drawing.Point(3, 16)
        Me.PassagerToolStrip.Name = "PassagerToolStrip"
        Me.PassagerToolStrip.Size = New System.Drawing.Size(703, 25)
        Me.PassagerToolStrip.TabIndex = 4
        Me.PassagerToolStrip.Text = "ToolStrip2"
        '
        'ButtonSletPassager
        '
        Me.ButtonSletPassager.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonSletPassager.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSletPassager.Image = My.Resources.Resources.deleteDocument
        Me.ButtonSletPassager.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSletPassager.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonSletPassager.Name = "ButtonSletPassager"
        Me.ButtonSletPassager.Size = New System.Drawing.Size(23, 22)
        Me.ButtonSletPassager.Text = "Slet passager"
        '
        'ButtonOpretPassager
        '
        Me.ButtonOpretPassager.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonOpretPassager.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonOpretPassager.Image = My.Resources.Resources.newDocument
        Me.ButtonOpretPassager.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonOpretPassager.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonOpretPassager.Name = "ButtonOpretPassager"
        Me.ButtonOpretPassager.Size = New System.Drawing.Size(23, 22)
        Me.ButtonOpretPassager.Text = "Ny passager"
        '
        'ButtonRedigerPassager
        '
        Me.ButtonRedigerPassager.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonRedigerPassager.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonRedigerPassager.Image = My.Resources.Resources.editDocument
        Me.ButtonRedigerPassager.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonRedigerPassager.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.ButtonRedigerPassager.Name = "ButtonRedigerPassager"
        Me.ButtonRedigerPassager.Size = New System.Drawing.Size(23, 22)
        Me.ButtonRedigerPassager.Text = "Redigér passager"
        '
        'TreeViewIkkePlanlagte
        '
        Me.TreeViewIkkePlanlagte.AllowDrop = True
        Me.TreeViewIkkePlanlagte.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TreeViewIkkePlanlagte.BackColor = System.Drawing.SystemColors.Window
        Me.TreeViewIkkePlanlagte.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeViewIkkePlanlagte.HideSelection = False
        Me.TreeViewIkkePlanlagte.HotTracking = True
        Me.TreeViewIkkePlanlagte.Indent = 21
        Me.TreeViewIkkePlanlagte.Location = New System.Drawing.Point(3, 44)
        Me.TreeViewIkkePlanlagte.Name = "TreeViewIkkePlanlagte"
        Me.TreeViewIkkePlanlagte.Size = New System.Drawing.Size(703, 235)
        Me.TreeViewIkkePlanlagte.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GrpToolStrip)
        Me.GroupBox3.Controls.Add(Me.TreeViewGrupper)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(709, 324)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Grupper"
        '
        'GrpToolStrip
        '
        Me.GrpToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.GrpToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonEditPass})
        Me.GrpToolStrip.Location = New System.Drawing.Point(3, 16)
        Me.GrpToolStrip.Name = "GrpToolStrip"
        Me.GrpToolStrip.Size = New System.Drawing.Size(703, 25)
        Me.GrpToolStrip.TabIndex = 1
        Me.GrpToolStrip.Text = "ToolStrip1"
        '
        'ButtonEditPass
        '
        Me.ButtonEditPass.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ButtonEditPass.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonEditPass.Enabled = False
        Me.ButtonEditPass.Image = My.Resources.Resources.editDocument
        Me.ButtonEditPass.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonEditPass.Name = "ButtonEditPass"
        Me.ButtonEditPass.Size = New System.Drawing.Size(23, 22)
        Me.ButtonEditPass.Text = "Redigér passager"
        '
        'TreeViewGrupper
        '
        Me.TreeViewGrupper.AllowDrop = True
        Me.TreeViewGrupper.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TreeViewGrupper.BackColor = System.Drawing.SystemColors.Window
        Me.TreeViewGrupper.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeViewGrupper.HideSelection = False
        Me.TreeViewGrupper.HotTracking = True
        Me.TreeViewGrupper.Indent = 21
        Me.TreeViewGrupper.Location = New System.Drawing.Point(3, 44)
        Me.TreeViewGrupper.Name = "TreeViewGrupper"
        Me.TreeViewGrupper.Size = New System.Drawing.Size(703, 277)
        Me.TreeViewGrupper.TabIndex = 0
        '
        'ButtonClearSoeg
        '
        Me.ButtonClearSoeg.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonClearSoeg.Location = New System.Drawing.Point(589, 9)
        Me.ButtonClearSoeg.Name = "ButtonClearSoeg"
        Me.ButtonClearSoeg.Size = New System.Drawing.Size(23, 23)
        Me.ButtonClearSoeg.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.ButtonClearSoeg, "Afslut søg")
        Me.ButtonClearSoeg.UseVisualStyleBackColor = False
        '
        'ButtonSoeg
        '
        Me.ButtonSoeg.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSoeg.Location = New System.Drawing.Point(566, 9)
        Me.ButtonSoeg.Name = "ButtonSoeg"
        Me.ButtonSoeg.Size = New System.Drawing.Size(23, 23)
        Me.ButtonSoeg.TabIndex = 2
        Me.ToolTip.SetToolTip(Me.ButtonSoeg, "Søg")
        Me.ButtonSoeg.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ugedag"
        '
        'ComboBoxUgedag
        '
        Me.ComboBoxUgedag.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxUgedag.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxUgedag.DataSource = Me.UgedagBindingSource
        Me.ComboBoxUgedag.DisplayMember = "Ugedag"
        Me.ComboBoxUgedag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUgedag.FormattingEnabled = True
        Me.ComboBoxUgedag.Location = New System.Drawing.Point(71, 10)
        Me.ComboBoxUgedag.Name = "ComboBoxUgedag"
        Me.ComboBoxUgedag.Size = New System.Drawing.Size(155, 21)
        Me.ComboBoxUgedag.TabIndex = 1
        Me.ComboBoxUgedag.ValueMember = "UgedagID"
        '
        'UgedagBindingSource
        '
        Me.UgedagBindingSource.DataMember = "Ugedag"
        Me.UgedagBindingSource.DataSource = Me.DsUgePlan
        '
        'DsUgePlan
        '
        Me.DsUgePlan.DataSetName = "dsUgePlan"
        Me.DsUgePlan.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UgedagTableAdapter
        '
        Me.UgedagTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(1268, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 26)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Ugeplan"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBoxUgedag)
        Me.Panel1.Controls.Add(Me.ButtonSoeg)
        Me.Panel1.Controls.Add(Me.ButtonClearSoeg)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1364, 37)
        Me.Panel1.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(935, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Passager"
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(774, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Tur"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(618, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Vagt"
        Me.Label3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(1077, 11)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(185, 20)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(360, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 11
        '
        'VagtTableAdapter1
        '
        Me.VagtTableAdapter1.ClearBeforeFill = True
        '
        'FormUgePlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1364, 651)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "FormUgePlan"
        Me.ShowInTaskbar = False
        Me.Text = "Ugeplan"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PlannedToolStrip.ResumeLayout(False)
        Me.PlannedToolStrip.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PassagerToolStrip.ResumeLayout(False)
        Me.PassagerToolStrip.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GrpToolStrip.ResumeLayout(False)
        Me.GrpToolStrip.PerformLayout()
        CType(Me.UgedagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUgePlan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeViewKorePlan As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeViewIkkePlanlagte As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeViewGrupper As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUgedag As System.Windows.Forms.ComboBox
    Friend WithEvents DsUgePlan As calvaNex.dsUgePlan
    Friend WithEvents UgedagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UgedagTableAdapter As calvaNex.dsUgePlanTableAdapters.UgedagTableAdapter
    Friend WithEvents ButtonClearSoeg As System.Windows.Forms.Button
    Friend WithEvents ButtonSoeg As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PlannedToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonXpandPassagerer As System.Windows.Forms.ToolStripButton
    Friend WithEvents PassagerToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonXpandTure As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonXpandVogne As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonSletTur As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonEditPassager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonKontantPris As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonSletPassager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonOpretPassager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonRedigerPassager As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonPDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents GrpToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonEditPass As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveUgePlan As System.Windows.Forms.SaveFileDialog
    Friend WithEvents VagtTableAdapter1 As calvaNex.VagtPlanTableAdapters.VagtTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
