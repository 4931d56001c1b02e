Partial Class formPlanner
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formPlanner))
        Me.TreeViewPlan = New System.Windows.Forms.TreeView
        Me.TreeViewUnplanned = New System.Windows.Forms.TreeView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ToolStripIkkePlanlagt = New System.Windows.Forms.ToolStrip
        Me.btnIPForgaeves = New System.Windows.Forms.ToolStripButton
        Me.btnIPUdeblevet = New System.Windows.Forms.ToolStripButton
        Me.btnIPAflyst = New System.Windows.Forms.ToolStripButton
        Me.btnIPKoert = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.btnIPNy = New System.Windows.Forms.ToolStripButton
        Me.btnIPEditPassenger = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.btnIPReset = New System.Windows.Forms.ToolStripButton
        Me.btnIPKviktur = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PlannedToolbar = New System.Windows.Forms.ToolStrip
        Me.btnShowPassagerer = New System.Windows.Forms.ToolStripButton
        Me.btnShowTure = New System.Windows.Forms.ToolStripButton
        Me.btnShowVogne = New System.Windows.Forms.ToolStripButton
        Me.btnOpdaterPlan = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnPlan2Excel = New System.Windows.Forms.ToolStripButton
        Me.btnPlan2PDF = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnForgaeves = New System.Windows.Forms.ToolStripButton
        Me.btnUdeblevet = New System.Windows.Forms.ToolStripButton
        Me.btnAflyst = New System.Windows.Forms.ToolStripButton
        Me.btnKoert = New System.Windows.Forms.ToolStripButton
        Me.btnEditPassager = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.btnKontantPris = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.btnSpaerring = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReset = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDanBilag = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnSendBesked = New System.Windows.Forms.ToolStripButton
        Me.ButtonClearSoegPass = New System.Windows.Forms.Button
        Me.TextBoxSoegPass = New System.Windows.Forms.TextBox
        Me.ButtonSoegPass = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ToolStripGroup = New System.Windows.Forms.ToolStrip
        Me.btnGrpEditPassenger = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.btnGroupAflys = New System.Windows.Forms.ToolStripButton
        Me.btnGroupKoert = New System.Windows.Forms.ToolStripButton
        Me.TreeViewUnplanTure = New System.Windows.Forms.TreeView
        Me.Plandato = New System.Windows.Forms.DateTimePicker
        Me.LabelUge = New System.Windows.Forms.Label
        Me.SaveBilag = New System.Windows.Forms.SaveFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnCancelAll = New System.Windows.Forms.ToolStripButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.AutolockInfo = New System.Windows.Forms.TextBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.KorePlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Planner = New calvaNex.Planner
        Me.KorePlanTableAdapter = New calvaNex.PlannerTableAdapters.KorePlanTableAdapter
        Me.PassagererBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PassagererTableAdapter = New calvaNex.PlannerTableAdapters.PassagererTableAdapter
        Me.VagterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VagterTableAdapter = New calvaNex.PlannerTableAdapters.VagterTableAdapter
        Me.DsDagsplan = New calvaNex.dsDagsplan
        Me.bsKoreTurPassagerer = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.ToolStripIkkePlanlagt.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PlannedToolbar.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ToolStripGroup.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KorePlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Planner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassagererBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VagterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDagsplan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKoreTurPassagerer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeViewPlan
        '
        Me.TreeViewPlan.AllowDrop = True
        Me.TreeViewPlan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeViewPlan.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeViewPlan.HideSelection = False
        Me.TreeViewPlan.HotTracking = True
        Me.TreeViewPlan.Indent = 21
        Me.TreeViewPlan.Location = New System.Drawing.Point(0, 51)
        Me.TreeViewPlan.Name = "TreeViewPlan"
        Me.TreeViewPlan.Size = New System.Drawing.Size(645, 530)
        Me.TreeViewPlan.TabIndex = 0
        '
        'TreeViewUnplanned
        '
        Me.TreeViewUnplanned.AllowDrop = True
        Me.TreeViewUnplanned.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeViewUnplanned.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeViewUnplanned.HideSelection = False
        Me.TreeViewUnplanned.HotTracking = True
        Me.TreeViewUnplanned.Indent = 21
        Me.TreeViewUnplanned.Location = New System.Drawing.Point(2, 51)
        Me.TreeViewUnplanned.Name = "TreeViewUnplanned"
        Me.TreeViewUnplanned.ShowPlusMinus = False
        Me.TreeViewUnplanned.ShowRootLines = False
        Me.TreeViewUnplanned.Size = New System.Drawing.Size(634, 240)
        Me.TreeViewUnplanned.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ToolStripIkkePlanlagt)
        Me.GroupBox1.Controls.Add(Me.TreeViewUnplanned)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(639, 290)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ikke planlagte"
        '
        'ToolStripIkkePlanlagt
        '
        Me.ToolStripIkkePlanlagt.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripIkkePlanlagt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnIPForgaeves, Me.btnIPUdeblevet, Me.btnIPAflyst, Me.btnIPKoert, Me.ToolStripSeparator8, Me.btnIPNy, Me.btnIPEditPassenger, Me.ToolStripSeparator10, Me.btnIPReset, Me.btnIPKviktur, Me.ToolStripSeparator9})
        Me.ToolStripIkkePlanlagt.Location = New System.Drawing.Point(3, 16)
        Me.ToolStripIkkePlanlagt.Name = "ToolStripIkkePlanlagt"
        Me.ToolStripIkkePlanlagt.Size = New System.Drawing.Size(633, 25)
        Me.ToolStripIkkePlanlagt.TabIndex = 8
        Me.ToolStripIkkePlanlagt.Text = "ToolStrip1"
        '
        'btnIPForgaeves
        '
        Me.btnIPForgaeves.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPForgaeves.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPForgaeves.Enabled = False
        Me.btnIPForgaeves.Image = CType(resources.GetObject("btnIPForgaeves.Image"), System.Drawing.Image)
        Me.btnIPForgaeves.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPForgaeves.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPForgaeves.Name = "btnIPForgaeves"
        Me.btnIPForgaeves.Size = New System.Drawing.Size(23, 22)
        Me.btnIPForgaeves.Text = "Forgæves"
        '
        'btnIPUdeblevet
        '
        Me.btnIPUdeblevet.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPUdeblevet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPUdeblevet.Enabled = False
        Me.btnIPUdeblevet.Image = CType(resources.GetObject("btnIPUdeblevet.Image"), System.Drawing.Image)
        Me.btnIPUdeblevet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPUdeblevet.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPUdeblevet.Name = "btnIPUdeblevet"
        Me.btnIPUdeblevet.Size = New System.Drawing.Size(23, 22)
        Me.btnIPUdeblevet.Text = "Udeblevet"
        '
        'btnIPAflyst
        '
        Me.btnIPAflyst.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPAflyst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPAflyst.Enabled = False
        Me.btnIPAflyst.Image = CType(resources.GetObject("btnIPAflyst.Image"), System.Drawing.Image)
        Me.btnIPAflyst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPAflyst.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPAflyst.Name = "btnIPAflyst"
        Me.btnIPAflyst.Size = New System.Drawing.Size(23, 22)
        Me.btnIPAflyst.Text = "Aflys"
        '
        'btnIPKoert
        '
        Me.btnIPKoert.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPKoert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPKoert.Enabled = False
        Me.btnIPKoert.Image = CType(resources.GetObject("btnIPKoert.Image"), System.Drawing.Image)
        Me.btnIPKoert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPKoert.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPKoert.Name = "btnIPKoert"
        Me.btnIPKoert.Size = New System.Drawing.Size(23, 22)
        Me.btnIPKoert.Text = "Køres"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'btnIPNy
        '
        Me.btnIPNy.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPNy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPNy.Image = CType(resources.GetObject("btnIPNy.Image"), System.Drawing.Image)
        Me.btnIPNy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPNy.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPNy.Name = "btnIPNy"
        Me.btnIPNy.Size = New System.Drawing.Size(23, 22)
        Me.btnIPNy.Text = "Ny passagér"
        '
        'btnIPEditPassenger
        '
        Me.btnIPEditPassenger.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPEditPassenger.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPEditPassenger.Image = CType(resources.GetObject("btnIPEditPassenger.Image"), System.Drawing.Image)
        Me.btnIPEditPassenger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPEditPassenger.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPEditPassenger.Name = "btnIPEditPassenger"
        Me.btnIPEditPassenger.Size = New System.Drawing.Size(23, 22)
        Me.btnIPEditPassenger.Text = "Redigér"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'btnIPReset
        '
        Me.btnIPReset.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPReset.Image = CType(resources.GetObject("btnIPReset.Image"), System.Drawing.Image)
        Me.btnIPReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPReset.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPReset.Name = "btnIPReset"
        Me.btnIPReset.Size = New System.Drawing.Size(55, 22)
        Me.btnIPReset.Text = "Reset"
        Me.btnIPReset.Visible = False
        '
        'btnIPKviktur
        '
        Me.btnIPKviktur.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnIPKviktur.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIPKviktur.Image = CType(resources.GetObject("btnIPKviktur.Image"), System.Drawing.Image)
        Me.btnIPKviktur.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIPKviktur.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnIPKviktur.Name = "btnIPKviktur"
        Me.btnIPKviktur.Size = New System.Drawing.Size(23, 22)
        Me.btnIPKviktur.Text = "Kviktur"
        Me.btnIPKviktur.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator9.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PlannedToolbar)
        Me.GroupBox2.Controls.Add(Me.TreeViewPlan)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(651, 580)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Køreplan"
        '
        'PlannedToolbar
        '
        Me.PlannedToolbar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PlannedToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnShowPassagerer, Me.btnShowTure, Me.btnShowVogne, Me.btnOpdaterPlan, Me.ToolStripSeparator1, Me.btnPlan2Excel, Me.btnPlan2PDF, Me.ToolStripSeparator3, Me.btnForgaeves, Me.btnUdeblevet, Me.btnAflyst, Me.btnKoert, Me.btnEditPassager, Me.ToolStripSeparator4, Me.btnKontantPris, Me.ToolStripSeparator5, Me.btnSpaerring, Me.ToolStripSeparator6, Me.btnReset, Me.ToolStripSeparator7, Me.btnDanBilag, Me.ToolStripSeparator2, Me.btnSendBesked})
        Me.PlannedToolbar.Location = New System.Drawing.Point(3, 16)
        Me.PlannedToolbar.Name = "PlannedToolbar"
        Me.PlannedToolbar.Size = New System.Drawing.Size(645, 25)
        Me.PlannedToolbar.TabIndex = 20
        Me.PlannedToolbar.Text = "Functions"
        '
        'btnShowPassagerer
        '
        Me.btnShowPassagerer.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnShowPassagerer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnShowPassagerer.Image = CType(resources.GetObject("btnShowPassagerer.Image"), System.Drawing.Image)
        Me.btnShowPassagerer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowPassagerer.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnShowPassagerer.Name = "btnShowPassagerer"
        Me.btnShowPassagerer.Size = New System.Drawing.Size(23, 22)
        Me.btnShowPassagerer.Text = "Vis passagerer"
        '
        'btnShowTure
        '
        Me.btnShowTure.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnShowTure.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnShowTure.Image = CType(resources.GetObject("btnShowTure.Image"), System.Drawing.Image)
        Me.btnShowTure.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowTure.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnShowTure.Name = "btnShowTure"
        Me.btnShowTure.Size = New System.Drawing.Size(23, 22)
        Me.btnShowTure.Text = "Vis ture"
        '
        'btnShowVogne
        '
        Me.btnShowVogne.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnShowVogne.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnShowVogne.Image = CType(resources.GetObject("btnShowVogne.Image"), System.Drawing.Image)
        Me.btnShowVogne.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowVogne.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnShowVogne.Name = "btnShowVogne"
        Me.btnShowVogne.Size = New System.Drawing.Size(23, 22)
        Me.btnShowVogne.Text = "Vis vogne"
        '
        'btnOpdaterPlan
        '
        Me.btnOpdaterPlan.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnOpdaterPlan.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpdaterPlan.Image = CType(resources.GetObject("btnOpdaterPlan.Image"), System.Drawing.Image)
        Me.btnOpdaterPlan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpdaterPlan.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnOpdaterPlan.Name = "btnOpdaterPlan"
        Me.btnOpdaterPlan.Size = New System.Drawing.Size(23, 22)
        Me.btnOpdaterPlan.Text = "Opdater plan"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnPlan2Excel
        '
        Me.btnPlan2Excel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnPlan2Excel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPlan2Excel.Image = CType(resources.GetObject("btnPlan2Excel.Image"), System.Drawing.Image)
        Me.btnPlan2Excel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlan2Excel.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnPlan2Excel.Name = "btnPlan2Excel"
        Me.btnPlan2Excel.Size = New System.Drawing.Size(23, 22)
        Me.btnPlan2Excel.Text = "Exportér til Excel"
        '
        'btnPlan2PDF
        '
        Me.btnPlan2PDF.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnPlan2PDF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPlan2PDF.Image = CType(resources.GetObject("btnPlan2PDF.Image"), System.Drawing.Image)
        Me.btnPlan2PDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlan2PDF.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnPlan2PDF.Name = "btnPlan2PDF"
        Me.btnPlan2PDF.Size = New System.Drawing.Size(23, 22)
        Me.btnPlan2PDF.Text = "Exportér til PDF"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnForgaeves
        '
        Me.btnForgaeves.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnForgaeves.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnForgaeves.Enabled = False
        Me.btnForgaeves.Image = CType(resources.GetObject("btnForgaeves.Image"), System.Drawing.Image)
        Me.btnForgaeves.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnForgaeves.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnForgaeves.Name = "btnForgaeves"
        Me.btnForgaeves.Size = New System.Drawing.Size(23, 22)
        Me.btnForgaeves.Text = "Forgæves"
        '
        'btnUdeblevet
        '
        Me.btnUdeblevet.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnUdeblevet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUdeblevet.Enabled = False
        Me.btnUdeblevet.Image = CType(resources.GetObject("btnUdeblevet.Image"), System.Drawing.Image)
        Me.btnUdeblevet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUdeblevet.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnUdeblevet.Name = "btnUdeblevet"
        Me.btnUdeblevet.Size = New System.Drawing.Size(23, 22)
        Me.btnUdeblevet.Text = "Udeblevet"
        '
        'btnAflyst
        '
        Me.btnAflyst.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnAflyst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAflyst.Enabled = False
        Me.btnAflyst.Image = CType(resources.GetObject("btnAflyst.Image"), System.Drawing.Image)
        Me.btnAflyst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAflyst.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnAflyst.Name = "btnAflyst"
        Me.btnAflyst.Size = New System.Drawing.Size(23, 22)
        Me.btnAflyst.Text = "Aflys"
        '
        'btnKoert
        '
        Me.btnKoert.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnKoert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnKoert.Enabled = False
        Me.btnKoert.Image = CType(resources.GetObject("btnKoert.Image"), System.Drawing.Image)
        Me.btnKoert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnKoert.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnKoert.Name = "btnKoert"
        Me.btnKoert.Size = New System.Drawing.Size(23, 22)
        Me.btnKoert.Text = "Køres"
        '
        'btnEditPassager
        '
        Me.btnEditPassager.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnEditPassager.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEditPassager.Enabled = False
        Me.btnEditPassager.Image = CType(resources.GetObject("btnEditPassager.Image"), System.Drawing.Image)
        Me.btnEditPassager.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditPassager.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnEditPassager.Name = "btnEditPassager"
        Me.btnEditPassager.Size = New System.Drawing.Size(23, 22)
        Me.btnEditPassager.Text = "Redigér passager"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'btnKontantPris
        '
        Me.btnKontantPris.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnKontantPris.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnKontantPris.Image = CType(resources.GetObject("btnKontantPris.Image"), System.Drawing.Image)
        Me.btnKontantPris.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnKontantPris.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnKontantPris.Name = "btnKontantPris"
        Me.btnKontantPris.Size = New System.Drawing.Size(23, 22)
        Me.btnKontantPris.Text = "Prissætning"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'btnSpaerring
        '
        Me.btnSpaerring.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSpaerring.Enabled = False
        Me.btnSpaerring.Image = CType(resources.GetObject("btnSpaerring.Image"), System.Drawing.Image)
        Me.btnSpaerring.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSpaerring.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnSpaerring.Name = "btnSpaerring"
        Me.btnSpaerring.Size = New System.Drawing.Size(75, 22)
        Me.btnSpaerring.Text = "Spærring"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator6.Visible = False
        '
        'btnReset
        '
        Me.btnReset.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnReset.Enabled = False
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReset.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(55, 22)
        Me.btnReset.Text = "Reset"
        Me.btnReset.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'btnDanBilag
        '
        Me.btnDanBilag.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnDanBilag.Enabled = False
        Me.btnDanBilag.Image = CType(resources.GetObject("btnDanBilag.Image"), System.Drawing.Image)
        Me.btnDanBilag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDanBilag.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnDanBilag.Name = "btnDanBilag"
        Me.btnDanBilag.Size = New System.Drawing.Size(152, 22)
        Me.btnDanBilag.Text = "Dan bilag / Luk alle ture"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnSendBesked
        '
        Me.btnSendBesked.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSendBesked.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSendBesked.Enabled = False
        Me.btnSendBesked.Image = CType(resources.GetObject("btnSendBesked.Image"), System.Drawing.Image)
        Me.btnSendBesked.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSendBesked.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnSendBesked.Name = "btnSendBesked"
        Me.btnSendBesked.Size = New System.Drawing.Size(23, 22)
        Me.btnSendBesked.Text = "Send besked til vogn"
        '
        'ButtonClearSoegPass
        '
        Me.ButtonClearSoegPass.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonClearSoegPass.Location = New System.Drawing.Point(588, 9)
        Me.ButtonClearSoegPass.Name = "ButtonClearSoegPass"
        Me.ButtonClearSoegPass.Size = New System.Drawing.Size(23, 23)
        Me.ButtonClearSoegPass.TabIndex = 14
        Me.ToolTip.SetToolTip(Me.ButtonClearSoegPass, "Afslut søg")
        Me.ButtonClearSoegPass.UseVisualStyleBackColor = False
        '
        'TextBoxSoegPass
        '
        Me.TextBoxSoegPass.Location = New System.Drawing.Point(360, 11)
        Me.TextBoxSoegPass.Name = "TextBoxSoegPass"
        Me.TextBoxSoegPass.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxSoegPass.TabIndex = 13
        '
        'ButtonSoegPass
        '
        Me.ButtonSoegPass.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSoegPass.Location = New System.Drawing.Point(566, 9)
        Me.ButtonSoegPass.Name = "ButtonSoegPass"
        Me.ButtonSoegPass.Size = New System.Drawing.Size(23, 23)
        Me.ButtonSoegPass.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.ButtonSoegPass, "Søg")
        Me.ButtonSoegPass.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 37)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1298, 582)
        Me.SplitContainer1.SplitterDistance = 653
        Me.SplitContainer1.TabIndex = 3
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1MinSize = 100
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer2.Panel2MinSize = 100
        Me.SplitContainer2.Size = New System.Drawing.Size(641, 582)
        Me.SplitContainer2.SplitterDistance = 292
        Me.SplitContainer2.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ToolStripGroup)
        Me.GroupBox3.Controls.Add(Me.TreeViewUnplanTure)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(639, 284)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Gruppering"
        '
        'ToolStripGroup
        '
        Me.ToolStripGroup.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripGroup.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGrpEditPassenger, Me.ToolStripSeparator11, Me.btnGroupAflys, Me.btnGroupKoert})
        Me.ToolStripGroup.Location = New System.Drawing.Point(3, 16)
        Me.ToolStripGroup.Name = "ToolStripGroup"
        Me.ToolStripGroup.Size = New System.Drawing.Size(633, 25)
        Me.ToolStripGroup.TabIndex = 20
        Me.ToolStripGroup.Text = "ToolStrip1"
        '
        'btnGrpEditPassenger
        '
        Me.btnGrpEditPassenger.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnGrpEditPassenger.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGrpEditPassenger.Enabled = False
        Me.btnGrpEditPassenger.Image = CType(resources.GetObject("btnGrpEditPassenger.Image"), System.Drawing.Image)
        Me.btnGrpEditPassenger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGrpEditPassenger.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnGrpEditPassenger.Name = "btnGrpEditPassenger"
        Me.btnGrpEditPassenger.Size = New System.Drawing.Size(23, 22)
        Me.btnGrpEditPassenger.Text = "Redigér"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'btnGroupAflys
        '
        Me.btnGroupAflys.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnGroupAflys.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGroupAflys.Enabled = False
        Me.btnGroupAflys.Image = CType(resources.GetObject("btnGroupAflys.Image"), System.Drawing.Image)
        Me.btnGroupAflys.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGroupAflys.Name = "btnGroupAflys"
        Me.btnGroupAflys.Size = New System.Drawing.Size(23, 22)
        Me.btnGroupAflys.Text = "Aflys"
        '
        'btnGroupKoert
        '
        Me.btnGroupKoert.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnGroupKoert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGroupKoert.Enabled = False
        Me.btnGroupKoert.Image = CType(resources.GetObject("btnGroupKoert.Image"), System.Drawing.Image)
        Me.btnGroupKoert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGroupKoert.Name = "btnGroupKoert"
        Me.btnGroupKoert.Size = New System.Drawing.Size(23, 22)
        Me.btnGroupKoert.Text = "Køres"
        '
        'TreeViewUnplanTure
        '
        Me.TreeViewUnplanTure.AllowDrop = True
        Me.TreeViewUnplanTure.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeViewUnplanTure.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeViewUnplanTure.HideSelection = False
        Me.TreeViewUnplanTure.HotTracking = True
        Me.TreeViewUnplanTure.Indent = 21
        Me.TreeViewUnplanTure.Location = New System.Drawing.Point(3, 44)
        Me.TreeViewUnplanTure.Name = "TreeViewUnplanTure"
        Me.TreeViewUnplanTure.Size = New System.Drawing.Size(634, 237)
        Me.TreeViewUnplanTure.TabIndex = 0
        '
        'Plandato
        '
        Me.Plandato.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Plandato.Location = New System.Drawing.Point(7, 9)
        Me.Plandato.Name = "Plandato"
        Me.Plandato.Size = New System.Drawing.Size(222, 20)
        Me.Plandato.TabIndex = 4
        '
        'LabelUge
        '
        Me.LabelUge.AutoSize = True
        Me.LabelUge.ForeColor = System.Drawing.Color.Blue
        Me.LabelUge.Location = New System.Drawing.Point(240, 15)
        Me.LabelUge.Name = "LabelUge"
        Me.LabelUge.Size = New System.Drawing.Size(27, 13)
        Me.LabelUge.TabIndex = 5
        Me.LabelUge.Text = "Uge"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(1191, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 26)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Dagsplan"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.AutolockInfo)
        Me.Panel1.Controls.Add(Me.Plandato)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LabelUge)
        Me.Panel1.Controls.Add(Me.TextBoxSoegPass)
        Me.Panel1.Controls.Add(Me.ButtonSoegPass)
        Me.Panel1.Controls.Add(Me.ButtonClearSoegPass)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1298, 37)
        Me.Panel1.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(985, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Passager"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCancelAll})
        Me.ToolStrip1.Location = New System.Drawing.Point(647, 7)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(105, 25)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnCancelAll
        '
        Me.btnCancelAll.Image = Global.calvaNex.My.Resources.Resources.BilRoed
        Me.btnCancelAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Size = New System.Drawing.Size(98, 22)
        Me.btnCancelAll.Text = "Aflys alle ture"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(866, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Tur"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(769, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Vagt"
        '
        'AutolockInfo
        '
        Me.AutolockInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutolockInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AutolockInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutolockInfo.ForeColor = System.Drawing.Color.Red
        Me.AutolockInfo.Location = New System.Drawing.Point(847, 14)
        Me.AutolockInfo.Name = "AutolockInfo"
        Me.AutolockInfo.Size = New System.Drawing.Size(338, 13)
        Me.AutolockInfo.TabIndex = 15
        Me.AutolockInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AutolockInfo.Visible = False
        '
        'KorePlanBindingSource
        '
        Me.KorePlanBindingSource.DataMember = "KorePlan"
        Me.KorePlanBindingSource.DataSource = Me.Planner
        '
        'Planner
        '
        Me.Planner.DataSetName = "Planner"
        Me.Planner.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KorePlanTableAdapter
        '
        Me.KorePlanTableAdapter.ClearBeforeFill = True
        '
        'PassagererBindingSource
        '
        Me.PassagererBindingSource.DataMember = "Passagerer"
        Me.PassagererBindingSource.DataSource = Me.Planner
        '
        'PassagererTableAdapter
        '
        Me.PassagererTableAdapter.ClearBeforeFill = True
        '
        'VagterBindingSource
        '
        Me.VagterBindingSource.DataMember = "Vagter"
        Me.VagterBindingSource.DataSource = Me.Planner
        '
        'VagterTableAdapter
        '
        Me.VagterTableAdapter.ClearBeforeFill = True
        '
        'DsDagsplan
        '
        Me.DsDagsplan.DataSetName = "dsDagsplan"
        Me.DsDagsplan.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsKoreTurPassagerer
        '
        Me.bsKoreTurPassagerer.DataMember = "KoreTur_Passagerer"
        Me.bsKoreTurPassagerer.DataSource = Me.KorePlanBindingSource
        '
        'formPlanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1298, 619)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.Name = "formPlanner"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Dagsplan"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStripIkkePlanlagt.ResumeLayout(False)
        Me.ToolStripIkkePlanlagt.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PlannedToolbar.ResumeLayout(False)
        Me.PlannedToolbar.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ToolStripGroup.ResumeLayout(False)
        Me.ToolStripGroup.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KorePlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Planner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassagererBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VagterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDagsplan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKoreTurPassagerer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
