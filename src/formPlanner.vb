' Windows Forms planner window whose toolbar buttons, labels and text box are declared as
' WithEvents fields, alongside form-level data tables, table adapters and row variables for
' customers, passengers and the run plan, plus fields for tracking a tree-node drag between
' TreeViews. Dispose releases the designer's component container before the base form, and the
' constructor only runs InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class formPlanner
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' The container is released only on explicit disposal, never during finalization, and
            ' is skipped if it was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnIPAflyst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnIPKoert As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnIPNy As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnIPEditPassenger As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnIPKviktur As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnIPReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGrpEditPassenger As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutolockInfo As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnGroupAflys As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnGroupKoert As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnCancelAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' These tables and adapters are created once with each form instance and shared by every
    ''' member of the class.
    ''' </summary>
    Dim Kunder As New Planner.KunderDataTable
    Dim taKunder As New PlannerTableAdapters.KunderTableAdapter
    Dim rwKunder As Planner.KunderRow
    Dim rwPass As Planner.PassagererRow
    Dim rwTur As Planner.KorePlanRow
    Dim taPass As New PlannerPassagererTableAdapters.KorePlanPassagerTableAdapter
    ''' <summary>
    ''' Both start at zero until assigned; the run id is a Long while the shift value is an Integer.
    ''' </summary>
    Dim AfgivendeVagt As Integer = 0
    Dim AfgivendeTur As Long = 0
    Dim Uge As Integer
    Dim p As Long
    Dim t As Long
    Dim Besked As String = String.Empty
    ''' <summary>
    ''' Drag state: the type strings start empty and the node and tree fields stay Nothing until
    ''' set.
    ''' </summary>
    Dim draggedNodeType As String = ""
    Dim draggedNode As TreeNode
    Dim draggedNodeTree As TreeView
    Dim receiveNodeType As String = ""
    Dim receiveNode As TreeNode

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are assigned before any later code
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
