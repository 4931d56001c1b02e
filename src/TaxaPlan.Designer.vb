<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaxaPlan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaxaPlan))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.KundekortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfslutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RekvirenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlanlægningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UgeplanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChaufforToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PriserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BilagToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LønberegnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpsatningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Meddelelsesfelt = New System.Windows.Forms.StatusStrip()
        Me.SendNoteStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.Meddelelsesfelt.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KundekortToolStripMenuItem, Me.AfslutToolStripMenuItem, Me.RekvirenterToolStripMenuItem, Me.PlanlægningToolStripMenuItem, Me.UgeplanToolStripMenuItem, Me.ChaufforToolStripMenuItem, Me.PriserToolStripMenuItem, Me.OpsatningToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1246, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'KundekortToolStripMenuItem
        '
        Me.KundekortToolStripMenuItem.Name = "KundekortToolStripMenuItem"
        Me.KundekortToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.KundekortToolStripMenuItem.Text = "Kundekort"
        '
        'AfslutToolStripMenuItem
        '
        Me.AfslutToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AfslutToolStripMenuItem.Name = "AfslutToolStripMenuItem"
        Me.AfslutToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.AfslutToolStripMenuItem.Text = "Afslut"
        '
        'RekvirenterToolStripMenuItem
        '
        Me.RekvirenterToolStripMenuItem.Name = "RekvirenterToolStripMenuItem"
        Me.RekvirenterToolStripMenuItem.Size = New System.Drawing.Size(117, 20)
        Me.RekvirenterToolStripMenuItem.Text = "Rekvirenter (Konti)"
        '
        'PlanlægningToolStripMenuItem
        '
        Me.PlanlægningToolStripMenuItem.Name = "PlanlægningToolStripMenuItem"
        Me.PlanlægningToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.PlanlægningToolStripMenuItem.Text = "DagsPlan"
        '
        'UgeplanToolStripMenuItem
        '
        Me.UgeplanToolStripMenuItem.Name = "UgeplanToolStripMenuItem"
        Me.UgeplanToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.UgeplanToolStripMenuItem.Text = "Ugeplan"
        '
        'ChaufforToolStripMenuItem
        '
        Me.ChaufforToolStripMenuItem.Name = "ChaufforToolStripMenuItem"
        Me.ChaufforToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ChaufforToolStripMenuItem.Text = "Chauffør"
        '
        'PriserToolStripMenuItem
        '
        Me.PriserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BilagToolStripMenuItem1, Me.LønberegnerToolStripMenuItem})
        Me.PriserToolStripMenuItem.Name = "PriserToolStripMenuItem"
        Me.PriserToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.PriserToolStripMenuItem.Text = "Bilag"
        '
        'BilagToolStripMenuItem1
        '
        Me.BilagToolStripMenuItem1.Name = "BilagToolStripMenuItem1"
        Me.BilagToolStripMenuItem1.Size = New System.Drawing.Size(141, 22)
        Me.BilagToolStripMenuItem1.Text = "Bilag"
        '
        'LønberegnerToolStripMenuItem
        '
        Me.LønberegnerToolStripMenuItem.Name = "LønberegnerToolStripMenuItem"
        Me.LønberegnerToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.LønberegnerToolStripMenuItem.Text = "Lønberegner"
        '
        'OpsatningToolStripMenuItem
        '
        Me.OpsatningToolStripMenuItem.Name = "OpsatningToolStripMenuItem"
        Me.OpsatningToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.OpsatningToolStripMenuItem.Text = "Indstillinger"
        '
        'Meddelelsesfelt
        '
        Me.Meddelelsesfelt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendNoteStatus})
        Me.Meddelelsesfelt.Location = New System.Drawing.Point(0, 649)
        Me.Meddelelsesfelt.Name = "Meddelelsesfelt"
        Me.Meddelelsesfelt.Size = New System.Drawing.Size(1246, 22)
        Me.Meddelelsesfelt.TabIndex = 9
        Me.Meddelelsesfelt.Text = "StatusStrip1"
        '
        'SendNoteStatus
        '
        Me.SendNoteStatus.Name = "SendNoteStatus"
        Me.SendNoteStatus.Size = New System.Drawing.Size(0, 17)
        '
        'TaxaPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1246, 671)
        Me.Controls.Add(Me.Meddelelsesfelt)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "TaxaPlan"
        Me.Text = "TaxaPlan"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Meddelelsesfelt.ResumeLayout(False)
        Me.Meddelelsesfelt.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents KundekortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfslutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpsatningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RekvirenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlanlægningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChaufforToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PriserToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UgeplanToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BilagToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents LønberegnerToolStripMenuItem As ToolStripMenuItem
    Public WithEvents SendNoteStatus As ToolStripStatusLabel
    Public WithEvents Meddelelsesfelt As StatusStrip
End Class
