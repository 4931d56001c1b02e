' Loads the planner form's data connections and icons, keeps the chosen plan date, its week parity
' and the three plan trees in step, and turns selection and drag gestures in those trees into
' button states and drop targets. The Activated handler and Plandato.ValueChanged both run the
' optional auto-lock for the chosen date and then rebuild TreeViewPlan, TreeViewUnplanned and
' TreeViewUnplanTure through DagsPlan2021.buildDagsplanTrees. The selection handlers then look
' each selected node's row up in DagsPlan2021.DagsplanKøreture or DagsplanPassager. Nodes are told
' apart by the first letter of their Name (V, T or P), with the row ID after it, and in
' TreeViewPlan they nest V over T over P. ItemDrag stores the dragged node and its source IDs in
' form-level fields, and DragOver reads them to decide whether the node under the cursor may
' receive it. Option Compare Text makes every string comparison here case-insensitive, including
' the Select Case on tree names.
Option Compare Text
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports System.Math
Imports calvaNex.DagsPlan2021
Imports calvaNex.rdSettings
Imports System.Globalization
Partial Public Class formPlanner
    Inherits System.Windows.Forms.Form

    Private Sub FormPlanner_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The ID labels and AutolockInfo are shown only when ShowTestID is set; the selection and
        ' drag handlers below write node IDs into Label2 to Label4.
        AutolockInfo.Visible = My.Settings.ShowTestID
        Label2.Visible = My.Settings.ShowTestID
        Label3.Visible = My.Settings.ShowTestID
        Label4.Visible = My.Settings.ShowTestID

        btnReset.Visible = My.Settings.showResetBtn
        btnIPReset.Visible = My.Settings.showResetBtn
        ' Takes the date shared through TaxaPlan.masterDato; if it differs from the current value
        ' the picker raises ValueChanged, which locks and rebuilds for that date before this
        ' handler goes on, while assigning an equal value raises nothing.
        If My.Settings.syncWorkDate Then
            Plandato.Value = TaxaPlan.masterDato
        End If
        ' Uge is 2 for even week numbers and 3 for odd ones, e.g. week 14 gives 0 + 2 = 2 and week
        ' 15 gives 1 + 2 = 3; weeks follow the first-four-day rule with Sunday as the first day,
        ' the same rule LabelUge shows.
        Uge = DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Plandato.Value, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2 + 2
        If My.Settings.AutoLock = True Then
            AutolockInfo.Text = "AutoLock " & My.Settings.AutoLockDays.ToString & " dage frem"
        Else
            AutolockInfo.Text = "AutoLock OFF"
        End If
        ' The wait cursor covers the AutoLock call, which runs on the UI thread; the date goes in
        ' as a "dd-MM-yyyy" string, the same form that buildDagsplanTrees receives.
        If My.Settings.AutoLock = True Then
            Cursor = Cursors.WaitCursor
            Locking.AutoLock(Plandato.Value.ToString("dd-MM-yyyy"), False)
            Cursor = Cursors.Default
        End If
        ' Runs after AutoLock, so the trees are built for the date only once locking has returned.
        DagsPlan2021.buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
        LabelUge.Text = "Uge " & DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Plandato.Value, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday).ToString
    End Sub

    Private Sub Plandato_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Plandato.ValueChanged

        ' Same steps as the Activated handler, keeping Uge, the lock and the trees in step with
        ' the picked date.
        Uge = DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Plandato.Value, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2 + 2
        If My.Settings.AutoLock = True Then
            Cursor = Cursors.WaitCursor
            Locking.AutoLock(Plandato.Value.ToString("dd-MM-yyyy"), False)
            Cursor = Cursors.Default
        End If
        DagsPlan2021.buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
        LabelUge.Text = "Uge " & DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Plandato.Value, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday).ToString
        ' Writes the date back after the rebuild, so with syncWorkDate on, the next activation of
        ' this form starts from it.
        TaxaPlan.masterDato = Plandato.Value

    End Sub

    Private Sub FormPlanner_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Every adapter gets the connection string from rdSettings before any query, since the
        ' Fill just below runs on taKunder's connection.
        Me.taKunder.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.KorePlanTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.PassagererTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.VagterTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.taPass.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.taKunder.Fill(Me.Kunder)
        ' The oldest selectable date lies GemMaaneder months back plus one day, e.g. GemMaaneder 3
        ' on 15 May gives 16 February.
        Plandato.MinDate = Today.AddMonths(-My.Settings.GemMaaneder).AddDays(1)
        Plandato.CustomFormat = "dddd d. MMMM yyyy"
        ' The trees and tool strips all draw from the shared TaxaPlan.imgList, so every ImageKey
        ' below must be a key in that list.
        TreeViewPlan.ImageList = TaxaPlan.imgList
        TreeViewUnplanned.ImageList = TaxaPlan.imgList
        TreeViewUnplanTure.ImageList = TaxaPlan.imgList
        SplitContainer1.Panel1MinSize = 400
        SplitContainer1.Panel2MinSize = 500
        ButtonSoegPass.ImageList = TaxaPlan.imgList
        ButtonSoegPass.ImageKey = "Search"
        ButtonClearSoegPass.ImageList = TaxaPlan.imgList
        ButtonClearSoegPass.ImageKey = "SearchEnd"
        PlannedToolbar.ImageList = TaxaPlan.imgList
        ' A ToolStrip item resolves its ImageKey through the ImageList of the strip that owns it.
        btnShowVogne.ImageKey = "Bil"
        btnShowTure.ImageKey = "Tur"
        btnShowPassagerer.ImageKey = "Pas"
        btnOpdaterPlan.ImageKey = "Refresh"
        btnPlan2Excel.ImageKey = "Excel"
        btnPlan2PDF.ImageKey = "adobe"
        btnEditPassager.ImageKey = "editDoc"
        btnForgaeves.ImageKey = "PasGul"
        btnUdeblevet.ImageKey = "PasOrange"
        btnAflyst.ImageKey = "PasRoed"
        btnKoert.ImageKey = "Pas"
        btnKontantPris.ImageKey = "Penge"
        btnSendBesked.ImageKey = "Msg2Phone"
        btnSpaerring.ImageKey = "Spaerring"
        btnReset.ImageKey = "Undo"
        btnDanBilag.ImageKey = "Arkiv"
        ToolStripIkkePlanlagt.ImageList = TaxaPlan.imgList
        btnIPForgaeves.ImageKey = "PasGul"
        btnIPUdeblevet.ImageKey = "PasOrange"
        btnIPAflyst.ImageKey = "PasRoed"
        btnIPKoert.ImageKey = "Pas"
        btnIPNy.ImageKey = "NewDoc"
        btnIPEditPassenger.ImageKey = "editDoc"
        btnIPReset.ImageKey = "Undo"
        ToolStripGroup.ImageList = TaxaPlan.imgList
        btnGrpEditPassenger.ImageKey = "editDoc"
        btnGroupAflys.ImageKey = "PasRoed"
        btnGroupKoert.ImageKey = "Pas"

    End Sub

    Private Sub TreeViewPlan_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewPlan.AfterSelect
        ' Mono raises AfterSelect also for a node not (yet) in the tree or for none; Windows does not.
        If TreeViewPlan.SelectedNode Is Nothing OrElse TreeViewPlan.SelectedNode.TreeView Is Nothing Then Exit Sub
        Try
            ' The first letter of a node's Name gives its kind and Mid from position 2 gives the
            ' row ID; V nodes hold T nodes, which hold P nodes, so Parent and Parent.Parent give
            ' the enclosing IDs.
            Select Case Mid(TreeViewPlan.SelectedNode.Name, 1, 1)
                Case "V"
                    btnSpaerring.Enabled = True
                    btnReset.Enabled = False
                    btnEditPassager.Enabled = False
                    btnKoert.Enabled = False
                    btnAflyst.Enabled = False
                    btnUdeblevet.Enabled = False
                    btnForgaeves.Enabled = False
                    btnDanBilag.Enabled = True
                    btnSendBesked.Enabled = True
                    ' Label2 to Label4 show the V, T and P IDs of the selection, with 0 where a
                    ' level does not apply.
                    Label2.Text = "Vagt=" & Mid(TreeViewPlan.SelectedNode.Name, 2)
                    Label3.Text = "Tur=0"
                    Label4.Text = "Pass=0"
                Case "T"
                    btnSpaerring.Enabled = False
                    ' The ID text from the name is passed to the row lookup; if no row matches,
                    ' the With block works on Nothing and the exception lands in the Catch below
                    ' as a message box.
                    With DagsPlan2021.DagsplanKøreture.FindByKoreTurID(Mid(TreeViewPlan.SelectedNode.Name, 2))
                        btnReset.Enabled = False
                        btnEditPassager.Enabled = False
                        ' For a T row a null Status counts as 0, so exactly one of btnKoert and
                        ' btnAflyst is enabled: null or 0 enables only btnAflyst, any other value
                        ' only btnKoert.
                        btnKoert.Enabled = Not .IsStatusNull AndAlso .Status <> 0
                        btnAflyst.Enabled = .IsStatusNull OrElse .Status = 0
                        btnUdeblevet.Enabled = False
                        btnForgaeves.Enabled = False
                        btnDanBilag.Enabled = True
                        btnSendBesked.Enabled = False
                    End With
                    Label2.Text = "Vagt=" & Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)
                    Label3.Text = "Tur=" & Mid(TreeViewPlan.SelectedNode.Name, 2)
                    Label4.Text = "Pass=0"
                Case "P"
                    btnSpaerring.Enabled = False
                    With DagsPlan2021.DagsplanPassager.FindByPassagerID(Mid(TreeViewPlan.SelectedNode.Name, 2))
                        btnReset.Enabled = Not .IsDatoNull
                        btnEditPassager.Enabled = True
                        ' Each status button is disabled when the passenger already has the status
                        ' it stands for (0, 1, 2, 3 in this order), e.g. Status 2 disables only
                        ' btnUdeblevet; reset needs a non-null Dato.
                        btnKoert.Enabled = .Status <> 0
                        btnAflyst.Enabled = .Status <> 1
                        btnUdeblevet.Enabled = .Status <> 2
                        btnForgaeves.Enabled = .Status <> 3
                        btnDanBilag.Enabled = True
                        btnSendBesked.Enabled = False
                    End With
                    Label2.Text = "Vagt=" & Mid(TreeViewPlan.SelectedNode.Parent.Parent.Name, 2)
                    Label3.Text = "Tur=" & Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)
                    Label4.Text = "Pass=" & Mid(TreeViewPlan.SelectedNode.Name, 2)
            End Select
        Catch ex As Exception
            MsgBox("TreeViewPlan_AfterSelect: " & ex.Message)
        End Try

    End Sub

    Private Sub TreeViewUnplanned_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewUnplanned.AfterSelect
        ' Nodes here are taken as P nodes without a prefix check, and the IP buttons follow the
        ' same status mapping as the P case in TreeViewPlan.
        With DagsPlan2021.DagsplanPassager.FindByPassagerID(Mid(TreeViewUnplanned.SelectedNode.Name, 2))
            btnIPKoert.Enabled = .Status <> 0
            btnIPAflyst.Enabled = .Status <> 1
            btnIPUdeblevet.Enabled = .Status <> 2
            btnIPForgaeves.Enabled = .Status <> 3
            btnIPReset.Enabled = Not .IsDatoNull
        End With
        Label2.Text = "Vagt=0"
        Label3.Text = "Tur=0"
        Label4.Text = "Pass=" & Mid(TreeViewUnplanned.SelectedNode.Name, 2)
    End Sub

    Private Sub TreeViewUnplanTure_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewUnplanTure.AfterSelect
        If TreeViewUnplanTure.SelectedNode IsNot Nothing Then
            ' P nodes in this tree sit under a T node, whose ID the Tur label takes; any other
            ' node is handled as a T node itself.
            Select Case Mid(TreeViewUnplanTure.SelectedNode.Name, 1, 1)
                Case "P"
                    With DagsPlan2021.DagsplanPassager.FindByPassagerID(Mid(TreeViewUnplanTure.SelectedNode.Name, 2))
                        btnGrpEditPassenger.Enabled = True
                        btnGroupKoert.Enabled = .Status <> 0
                        btnGroupAflys.Enabled = .Status <> 1
                    End With
                    Label2.Text = "Vagt=0"
                    Label3.Text = "Tur=" & Mid(TreeViewUnplanTure.SelectedNode.Parent.Name, 2)
                    Label4.Text = "Pass=" & Mid(TreeViewUnplanTure.SelectedNode.Name, 2)
                Case Else
                    btnGrpEditPassenger.Enabled = False
                    btnGroupKoert.Enabled = False
                    btnGroupAflys.Enabled = False
                    Label2.Text = "Vagt=0"
                    Label3.Text = "Tur=" & Mid(TreeViewUnplanTure.SelectedNode.Name, 2)
                    Label4.Text = "Pass=0"
            End Select
        End If
    End Sub

    Private Sub TreeView_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeViewPlan.ItemDrag, TreeViewUnplanned.ItemDrag, TreeViewUnplanTure.ItemDrag
        ' The dragged node, its tree and its kind letter stay in form fields for the DragOver
        ' handler, which compares the drop target with them.
        draggedNode = CType(e.Item, TreeNode)
        draggedNodeTree = CType(draggedNode.TreeView, TreeView)
        draggedNodeType = Mid(draggedNode.Name, 1, 1)
        Select Case draggedNodeType
            Case "T"
                ' With Option Compare Text these name tests ignore case, so a tree named
                ' TreeViewPlan matches "TreeviewPlan".
                Select Case draggedNode.TreeView.Name
                    Case "TreeviewUnPlanTure"
                        ' Nodes in TreeViewUnplanTure have no V ancestor, so the giving V is 0
                        ' there.
                        AfgivendeTur = Mid(draggedNode.Name, 2)
                        AfgivendeVagt = 0
                    Case "TreeviewPlan"
                        AfgivendeTur = Mid(draggedNode.Name, 2)
                        AfgivendeVagt = Mid(draggedNode.Parent.Name, 2)
                End Select
            Case "P"
                Select Case draggedNode.TreeView.Name
                    Case "TreeviewUnPlanTure"
                        AfgivendeTur = Mid(draggedNode.Parent.Name, 2)
                        AfgivendeVagt = 0
                    Case "TreeviewPlan"
                        AfgivendeTur = Mid(draggedNode.Parent.Name, 2)
                        AfgivendeVagt = Mid(draggedNode.Parent.Parent.Name, 2)
                    Case Else
                        ' A P from any other tree, such as TreeViewUnplanned, has no T or V above
                        ' it, so both source IDs are 0.
                        AfgivendeTur = 0
                        AfgivendeVagt = 0
                End Select
            Case Else
                AfgivendeTur = 0
                AfgivendeVagt = 0
        End Select
        Label2.Text = "Afg. Vagt:" & AfgivendeVagt.ToString
        Label3.Text = "Afg. Tur:" & AfgivendeTur.ToString
        ' DoDragDrop returns only after the drop ends or is cancelled, with Move as the only
        ' allowed effect.
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub TreeViewPlan_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewPlan.DragOver
        Try
            ' e.X and e.Y are screen coordinates, so they are turned into client coordinates
            ' before the hit test; receiveNode is Nothing over empty space.
            receiveNode = CType(sender, TreeView).GetNodeAt(CType(sender, TreeView).PointToClient(New Point(e.X, e.Y)))
            If receiveNode IsNot Nothing Then
                receiveNodeType = Mid(receiveNode.Name, 1, 1)
                Select Case receiveNodeType
                    ' Drop rules: a P may go onto any V, or onto a T other than its own parent; a
                    ' T may go onto a V other than its current parent; nothing is accepted on a P
                    ' node, and a V is accepted nowhere.
                    Case "V"
                        Select Case draggedNodeType
                            Case "P"
                                ' Selecting the target highlights where the node would land;
                                ' refused targets clear the selection instead.
                                TreeViewPlan.SelectedNode = receiveNode
                                e.Effect = DragDropEffects.Move
                            Case "T"
                                If receiveNode Is draggedNode.Parent Then
                                    TreeViewPlan.SelectedNode = Nothing
                                    e.Effect = DragDropEffects.None
                                Else
                                    TreeViewPlan.SelectedNode = receiveNode
                                    e.Effect = DragDropEffects.Move
                                End If
                            Case "V"
                                TreeViewPlan.SelectedNode = Nothing
                                e.Effect = DragDropEffects.None
                        End Select
                    Case "T"
                        Select Case draggedNodeType
                            Case "P"
                                If receiveNode Is draggedNode.Parent Then
                                    TreeViewPlan.SelectedNode = Nothing
                                    e.Effect = DragDropEffects.None
                                Else
                                    TreeViewPlan.SelectedNode = receiveNode
                                    e.Effect = DragDropEffects.Move
                                End If
                            Case Else
                                TreeViewPlan.SelectedNode = Nothing
                                e.Effect = DragDropEffects.None
                        End Select
                    Case Else
                        TreeViewPlan.SelectedNode = Nothing
                        e.Effect = DragDropEffects.None
                End Select
            End If
        Catch ex As Exception
            ' Any error during the hit test or the rules ends here, leaving e.Effect as it was
            ' before the failing step.
            MsgBox("TreeViewPlan_DragOver: " & ex.Message)
        End Try
    End Sub

End Class
