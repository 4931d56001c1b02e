' Handles the planner form's drag-and-drop moves, passenger search, tree expand/collapse buttons
' and export of the day's driving list to Excel and PDF. Three trees take part: TreeViewPlan holds
' vehicles (V) with their fares (T) and passengers (P), TreeViewUnplanned holds loose passengers,
' and TreeViewUnplanTure holds fares without a vehicle. Each node name is a type letter followed
' by a numeric ID. The DragOver handlers store receiveNode and receiveNodeType in shared fields,
' and the DragDrop handlers read those together with draggedNode and draggedNodeType. Every drop
' locks the records for Plandato as "dd-MM-yyyy", changes the assignments, pushes notes and
' rebuilds all three trees with buildDagsplanTrees. Option Compare Text makes string comparisons
' such as receiveNodeType = "T" case-insensitive.
Option Compare Text

Imports Microsoft.Reporting.WinForms
Imports System.IO

Partial Public Class formPlanner
    Inherits System.Windows.Forms.Form

#Region "Move To Vogn"

    Private Sub TreeViewUnplanTure_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewUnplanTure.DragOver

        ' The drag event gives screen coordinates, so they are converted to tree client
        ' coordinates before the hit test. The result stays in a field because the matching
        ' DragDrop handler reads it again.
        receiveNode = CType(sender, TreeView).GetNodeAt(CType(sender, TreeView).PointToClient(New Point(e.X, e.Y)))

        If receiveNode Is Nothing Then
            receiveNodeType = "N"
        Else
            ' The type is the first letter of the node name, e.g. "T57" gives "T" with fare ID 57
            ' from Mid(name, 2).
            receiveNodeType = Mid(receiveNode.Name, 1, 1)
        End If

        'draggedNodeType 
        '   T- Tur, P- Passager
        'receiveNodeType 
        '   N- Intet Knudepunkt
        '   T- Tur
        '   V- Vogn
        '   P- Passager

        Select Case receiveNodeType
            ' The drop point is empty space in the fare tree.
            Case "N"
                Select Case draggedNodeType
                    Case "T"
                        ' A fare already in this tree cannot be moved into it again. A fare from
                        ' the plan tree may be dropped here to unassign it from its vehicle.
                        If draggedNode.TreeView Is TreeViewUnplanTure Then
                            e.Effect = System.Windows.Forms.DragDropEffects.None
                        Else
                            e.Effect = System.Windows.Forms.DragDropEffects.Move
                        End If
                    Case "P"
                        ' receiveNode is Nothing here, so this clears the selection.
                        Me.TreeViewUnplanTure.SelectedNode = receiveNode
                        e.Effect = System.Windows.Forms.DragDropEffects.Move
                    Case Else
                        e.Effect = System.Windows.Forms.DragDropEffects.None
                End Select

            Case "T"
                Select Case draggedNodeType
                    Case "P"
                        ' Dropping a passenger onto the fare it already belongs to would change
                        ' nothing, so it is refused.
                        If receiveNode Is draggedNode.Parent Then
                            e.Effect = System.Windows.Forms.DragDropEffects.None
                        Else
                            Me.TreeViewUnplanTure.SelectedNode = receiveNode
                            e.Effect = System.Windows.Forms.DragDropEffects.Move
                        End If
                    Case Else
                        e.Effect = System.Windows.Forms.DragDropEffects.None
                End Select

            ' Passengers cannot receive drops.
            Case "P"
                e.Effect = System.Windows.Forms.DragDropEffects.None
        End Select
    End Sub

    ''' <summary>
    ''' Accepts only passenger nodes that come from another tree. The Nothing check guards against
    ''' drags that did not start from a tracked node.
    ''' </summary>
    Private Sub TreeViewUnplanned_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewUnplanned.DragOver
        If draggedNode IsNot Nothing AndAlso draggedNode.TreeView IsNot TreeViewUnplanned AndAlso Mid(draggedNode.Name, 1, 1) = "P" Then
            e.Effect = System.Windows.Forms.DragDropEffects.Move
        Else
            e.Effect = System.Windows.Forms.DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Takes a passenger out of its fare and back to the unplanned list. Assigning fare 0 detaches
    ''' it. The former fare, found through the dragged node's parent, is then noted and
    ''' recalculated.
    ''' </summary>
    Private Sub TreeViewUnplanned_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewUnplanned.DragDrop

        If draggedNodeType = "P" Then
            p = LockPassenger(CInt(Mid(draggedNode.Name, 2)), Plandato.Value.ToString("dd-MM-yyyy"))
            ' The dragged passenger's parent node is its fare, and the fare ID is read from that
            ' parent's name.
            t = LockFare(CLng(Mid(draggedNode.Parent.Name, 2)), Plandato.Value.ToString("dd-MM-yyyy"))
            Passenger2Fare(p, 0)
            Me.Cursor = Cursors.WaitCursor
            PushNote(t, AfgivendeVagt, Plandato.Value.ToString("dd-MM-yyyy"), "Tur ændret", "")
            Me.Cursor = Cursors.Default
            recalcFare(t)
            buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
            TreeViewUnplanned.Focus()
        Else
            ' DragOver only allows passengers here, so this branch is a fallback for any other
            ' dragged type.
            MessageBox.Show("Flytningen kunne ikke gennemføres", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Handles drops on the plan tree using the target that was stored during drag-over. A vehicle
    ''' target gets either a new fare built around a single passenger or a whole fare. A fare target
    ''' gets the passenger added to it. Any other target is rejected.
    ''' </summary>
    Public Sub TreeViewPlan_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewPlan.DragDrop

        Dim myTreeview As TreeView
        Dim myUnplannedTree As TreeView
        Dim myTuretree As TreeView


        If receiveNodeType = "V" Then
            If draggedNodeType = "P" Then
                ' A passenger dropped on a vehicle gets a fresh fare created for it, assigned to
                ' the shift ID taken from the vehicle node's name.
                p = LockPassenger(Mid(draggedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                t = createFare(p, Plandato.Value.ToString("dd-MM-yyyy"))
                Passenger2Fare(p, t)
                Koretur2Vagt(t, Mid(receiveNode.Name, 2))
                ' AfgivendeTur is the fare the passenger left. It is recalculated only when one
                ' exists (greater than 0), since that fare now has one passenger fewer.
                If AfgivendeTur > 0 Then recalcFare(AfgivendeTur)
                PushNote(AfgivendeTur, 0, Plandato.Value.ToString("dd-MM-yyyy"), "Tur ændret/udgået", "")
                ' The trees are rebuilt before the "Ny tur" note is pushed, so the new fare
                ' already appears in the display while the note is sent.
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
                TreeViewPlan.Focus()
                Me.Cursor = Cursors.WaitCursor
                PushNote(t, 0, Plandato.Value.ToString("dd-MM-yyyy"), "Ny tur", "")
                Me.Cursor = Cursors.Default

            ElseIf draggedNodeType = "T" Then

                ' A leaving note is sent only when the fare had a previous shift (AfgivendeVagt >
                ' 0). A fare coming from the unplanned fare tree has none.
                If AfgivendeVagt > 0 Then PushNote(AfgivendeTur, AfgivendeVagt, Plandato.Value.ToString("dd-MM-yyyy"), "Tur udgået", "")

                p = 0
                'Note: Afgivende tur og ny tur kan være den samme, hvis den ene passager bliver flyttet. 
                '      Der oprettes da en ny tur, og den afgivende tur indeholder ingen passagerer, da den sidste er flyttet ud
                t = LockFare(CLng(Mid(draggedNode.Name, 2)), Plandato.Value.ToString("dd-MM-yyyy"))
                ' The whole fare is reassigned to the target vehicle's shift, and p = 0 means no
                ' single passenger is involved.
                Koretur2Vagt(t, Mid(receiveNode.Name, 2))
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
                TreeViewPlan.Focus()
                PushNote(t, 0, Plandato.Value.ToString("dd-MM-yyyy"), "Ny tur", "")
            End If
        ElseIf receiveNodeType = "T" Then
            ' A passenger dropped onto a fare joins that fare. Its previous fare is noted and, if
            ' it exists, locked again and recalculated.
            t = LockFare(Mid(receiveNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
            p = LockPassenger(Mid(draggedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
            Passenger2Fare(p, t)
            PushNote(AfgivendeTur, AfgivendeVagt, Plandato.Value.ToString("dd-MM-yyyy"), "Tur ændret eller udgået", "")
            If AfgivendeTur > 0 Then recalcFare(LockFare(AfgivendeTur, Plandato.Value.ToString("dd-MM-yyyy")))
            buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
            TreeViewPlan.Focus()
            PushNote(t, 0, Plandato.Value.ToString("dd-MM-yyyy"), "Tur ændret", "")
        Else
            MessageBox.Show("Flytningen kunne ikke gennemføres", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Handles drops on the unplanned fare tree in two ways. A dragged fare is unassigned from its
    ''' shift (shift 0). A dragged passenger either gets a new vehicle-less fare when dropped on
    ''' empty space, or joins the fare it is dropped on.
    ''' </summary>
    Private Sub TreeViewUnplanTure_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewUnplanTure.DragDrop

        Dim myTreeview As TreeView
        Dim myUnplannedTree As TreeView
        Dim myTuretree As TreeView

        If draggedNodeType = "T" Then
            t = LockFare(Mid(draggedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
            p = 0
            Koretur2Vagt(t, 0)
            ' Sets the in-memory day-plan row to shift 0 as well as the stored record, so the
            ' rebuild places the fare in the unplanned fare tree.
            DagsplanKøreture.FindByKoreTurID(t).Vagt = 0
            buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
            TreeViewUnplanTure.Focus()
            Me.Cursor = Cursors.WaitCursor
            ' The note goes to the shift the fare left (AfgivendeVagt), telling it that the fare
            ' has gone.
            PushNote(t, AfgivendeVagt, Plandato.Value.ToString("dd-MM-yyyy"), "Tur udgået", "")
            Me.Cursor = Cursors.Default

        ElseIf draggedNodeType = "P" Then
            If receiveNodeType = "N" Then
                p = LockPassenger(Mid(draggedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                t = createFare(p, Plandato.Value.ToString("dd-MM-yyyy"))
                Passenger2Fare(p, t)
                ' The new fare is created with shift 0, so it shows up in the unplanned fare tree
                ' instead of under a vehicle.
                Koretur2Vagt(t, 0)
                If AfgivendeTur > 0 Then recalcFare(LockFare(AfgivendeTur, Plandato.Value.ToString("dd-MM-yyyy")))
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
                TreeViewUnplanTure.Focus()
                Me.Cursor = Cursors.WaitCursor
                PushNote(AfgivendeTur, 0, Plandato.Value.ToString("dd-MM-yyyy"), "Tur ændret/udgået", "")
                Me.Cursor = Cursors.Default
            ElseIf receiveNodeType = "T" Then
                t = LockFare(Mid(receiveNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                p = LockPassenger(Mid(draggedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                Passenger2Fare(p, t)
                If AfgivendeTur > 0 Then recalcFare(LockFare(AfgivendeTur, Plandato.Value.ToString("dd-MM-yyyy")))
                ' The local passenger row is pointed at the new fare before the rebuild, so the
                ' trees reflect the move straight away.
                DagsplanPassager.FindByPassagerID(p).KoreTurIdent = t
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
                TreeViewUnplanTure.Focus()
                Me.Cursor = Cursors.WaitCursor
                PushNote(AfgivendeTur, 0, Plandato.Value.ToString("dd-MM-yyyy"), "Tur ændret eller udgået", "")
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub
#End Region

#Region "Find Passager"
    Private Sub TextBoxSoegPass_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxSoegPass.KeyPress
        ' Pressing Enter in the search box runs the same search as the button.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ButtonSoegPass.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Clears all highlights and then marks matching nodes yellow. Matching is a lower-case
    ''' substring test, so "ans" matches "Hansen". An empty search text makes IndexOf return 0, so
    ''' every checked node gets highlighted.
    ''' </summary>
    Private Sub ButtonSoegPass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSoegPass.Click

        ClearBackColor()

        Dim tNode As TreeNode
        For Each tNode In TreeViewPlan.Nodes
            FindRecursive(tNode)
        Next

        ' The unplanned passenger tree is flat, so only its top-level nodes are checked.
        For Each auser As TreeNode In TreeViewUnplanned.Nodes
            If auser.Text.ToLower.IndexOf(TextBoxSoegPass.Text.ToLower) >= 0 Then
                auser.BackColor = Color.Yellow
            End If
        Next

        For Each tNode In TreeViewUnplanTure.Nodes
            FindRecursive(tNode)
        Next

    End Sub

    ''' <summary>
    ''' Checks only the descendants of the given node, never the node itself. In the plan tree this
    ''' means vehicle nodes are never matched.
    ''' </summary>
    Private Sub FindRecursive(ByVal tNode As TreeNode)

        For Each tn As TreeNode In tNode.Nodes
            If tn.Text.ToLower.IndexOf(TextBoxSoegPass.Text.ToLower) >= 0 Then
                tn.BackColor = Color.Yellow
                ' Expands the parent, and the grandparent when there is one, so a passenger hit
                ' under a fare under a vehicle becomes visible.
                tn.Parent.Expand()
                If tn.Parent.Parent IsNot Nothing Then tn.Parent.Parent.Expand()
            End If
            FindRecursive(tn)
        Next
    End Sub

    ''' <summary>
    ''' Resets highlights in the same nodes the search can colour. Top-level nodes of the plan and
    ''' fare trees are left untouched, as the search never marks them.
    ''' </summary>
    Private Sub ClearBackColor()

        For Each tNode As TreeNode In TreeViewPlan.Nodes
            ClearRecursive(tNode)
        Next

        For Each auser As TreeNode In TreeViewUnplanned.Nodes
            auser.BackColor = Color.White
        Next

        For Each tNode As TreeNode In TreeViewUnplanTure.Nodes
            ClearRecursive(tNode)
        Next

    End Sub

    Private Sub ClearRecursive(ByVal treeNode As TreeNode)

        For Each tn As TreeNode In treeNode.Nodes
            tn.BackColor = Color.White
            ClearRecursive(tn)
        Next

    End Sub

    Private Sub ButtonClearSoegPass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClearSoegPass.Click
        TextBoxSoegPass.Text = String.Empty
        ClearBackColor()
    End Sub
#End Region

#Region "KnapperForPasagerer"
    Private Sub btnShowPassagerer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowPassagerer.Click
        TreeViewPlan.ExpandAll()
    End Sub

    ''' <summary>
    ''' Collapses only the direct children of the node, leaving deeper expansion state alone.
    ''' </summary>
    Private Sub Grene(ByVal tNode As TreeNode)

        For Each treeN As TreeNode In tNode.Nodes
            treeN.Collapse()
        Next
    End Sub

    ''' <summary>
    ''' Expands each vehicle and collapses its fares, so fares are visible but their passengers are
    ''' not.
    ''' </summary>
    Private Sub btnShowTure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowTure.Click
        For Each tNode As TreeNode In TreeViewPlan.Nodes
            tNode.Expand()
            Grene(tNode)
        Next
    End Sub

    Private Sub btnShowVogne_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowVogne.Click
        TreeViewPlan.CollapseAll()
    End Sub

    ''' <summary>
    ''' Runs AutoLock for the plan date with False, then rebuilds all trees with 0 as the final
    ''' argument.
    ''' </summary>
    Private Sub btnOpdaterPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpdaterPlan.Click
        Me.Cursor = Cursors.WaitCursor
        AutoLock(Plandato.Value.ToString("dd-MM-yyyy"), False)
        buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Udskriv Planer"
    ''' <summary>
    ''' Renders the day's driving list to Excel. The report layout is chosen by the UdvidetKorePlan
    ''' setting. The data table is filled by buildKorePlan from the day-plan passenger and fare
    ''' tables. The data source name "KoreListe" and the parameter "parmDato" must match what the
    ''' report definition expects.
    ''' </summary>
    Private Sub btnPlan2Excel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlan2Excel.Click
        Me.Cursor = Cursors.WaitCursor

        Dim SourceReport As LocalReport = New LocalReport

        If My.Settings.UdvidetKorePlan Then
            SourceReport.ReportEmbeddedResource = "calvaNex.KørelisteUdvidet.rdlc"
        Else
            SourceReport.ReportEmbeddedResource = "calvaNex.KørelisteEnkelExcel.rdlc"
        End If

        Dim ardtKoreliste As New dsRepKoreLister.PlannerKoreListeDataTable
        buildKorePlan(Plandato.Value.ToString("dd-MM-yyyy"), DagsPlan2021.DagsplanPassager, DagsPlan2021.DagsplanKøreture, ardtKoreliste)

        SourceReport.DataSources.Add(New ReportDataSource("KoreListe", ardtKoreliste))

        Dim myParms = New ReportParameter("parmDato", Plandato.Value.ToString("dd-MM-yyyy"))
        SourceReport.SetParameters(New ReportParameter() {myParms})

        Dim bytes As Byte()
        Try
            ' Rendering happens before the save dialog is shown, so a report error is reported
            ' before the user picks a file. If the dialog is cancelled, nothing is written.
            bytes = SourceReport.Render("Excel")
            Me.Cursor = Cursors.Default
            With SaveBilag
                .Filter = "Excel |*.xls"
                .Title = "Gem køreliste som"
                .FileName = "Køreliste " & Plandato.Value.ToString("dd-MM-yyyy") & ".xls"

                If .ShowDialog() = DialogResult.OK Then
                    Using fs As Stream = New FileStream(SaveBilag.FileName, FileMode.Create)
                        fs.Write(bytes, 0, bytes.Length)
                        fs.Close()
                    End Using
                End If
            End With
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

        ' Cleanup runs after the Try whether or not rendering succeeded.
        bytes = Nothing
        SourceReport.Dispose()
        ardtKoreliste.Dispose()

    End Sub

    ''' <summary>
    ''' Produces up to two PDFs from one filled data table: the driving list, and, when
    ''' PrintKoreListe is set, a combined plan. Each PDF is saved through the dialog and then opened
    ''' with the system's associated viewer. The two Try blocks are independent, so a failure in the
    ''' first report does not stop the second.
    ''' </summary>
    Private Sub btnPlan2PDF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlan2PDF.Click

        Dim bytes As Byte()
        Dim SourceReport As LocalReport = New LocalReport
        Dim SamledeRapport As LocalReport = New LocalReport

        Me.Cursor = Cursors.WaitCursor
        Dim ardtKoreliste As New dsRepKoreLister.PlannerKoreListeDataTable
        buildKorePlan(Plandato.Value.ToString("dd-MM-yyyy"), DagsPlan2021.DagsplanPassager, DagsPlan2021.DagsplanKøreture, ardtKoreliste)
        Me.Cursor = Cursors.Default
        'Kørelisten

        Try

            ' The filter "Vogn > ''" keeps rows with a non-empty vehicle. The driving list is
            ' rendered only when at least one fare has a vehicle, otherwise the step is silently
            ' skipped.
            Dim dv As New DataView(ardtKoreliste, "Vogn > '" & String.Empty & "'", "", DataViewRowState.CurrentRows)
            If dv.Count > 0 Then
                If My.Settings.UdvidetKorePlan Then
                    SourceReport.ReportEmbeddedResource = "calvaNex.KørelisteUdvidet.rdlc"
                Else
                    SourceReport.ReportEmbeddedResource = "calvaNex.KørelisteEnkel.rdlc"
                End If
                Dim myParms = New ReportParameter("parmDato", Plandato.Value.ToString("dd-MM-yyyy"))
                SourceReport.SetParameters(New ReportParameter() {myParms})
                SourceReport.DataSources.Add(New ReportDataSource("KoreListe", ardtKoreliste))

                bytes = SourceReport.Render("PDF")
                With SaveBilag
                    .Filter = "PDF |*.pdf"
                    .Title = "Gem køreliste som"
                    .FileName = "Køreliste " & Plandato.Value.ToString("dd-MM-yyyy") & ".pdf"

                    If .ShowDialog() = DialogResult.OK Then
                        Using fs As Stream = New FileStream(SaveBilag.FileName, FileMode.Create)
                            fs.Write(bytes, 0, bytes.Length)
                            fs.Close()
                        End Using

                        ' Process.Start on a file path opens it in the program registered for
                        ' .pdf.
                        Process.Start(SaveBilag.FileName)
                    End If
                End With
            End If
            dv.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Kørelisten - samlet for alle på niveau
        If My.Settings.PrintKoreListe Then

            Try

                ' The combined report is fed the same unfiltered table, so it can include rows
                ' without a vehicle.
                SamledeRapport.ReportEmbeddedResource = "calvaNex.SamletKorePlan.rdlc"

                Dim myParms2 = New ReportParameter("parmDato", Plandato.Value.ToString("dd-MM-yyyy"))
                SamledeRapport.SetParameters(New ReportParameter() {myParms2})
                SamledeRapport.DataSources.Add(New ReportDataSource("KoreListe", ardtKoreliste))

                bytes = SamledeRapport.Render("PDF")
                With SaveBilag
                    .Filter = "PDF |*.pdf"
                    .Title = "Gem køreplan som"
                    .FileName = "Køreplan " & Plandato.Value.ToString("dd-MM-yyyy") & ".pdf"

                    If .ShowDialog() = DialogResult.OK Then
                        Using fs As Stream = New FileStream(SaveBilag.FileName, FileMode.Create)
                            fs.Write(bytes, 0, bytes.Length)
                            fs.Close()
                        End Using

                        Process.Start(SaveBilag.FileName)
                    End If
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If ' Skal den samlede kørelise printes?

        ' The byte buffer is shared by both renders. Both reports and the data table are released
        ' only after both exports have finished.
        bytes = Nothing
        SamledeRapport.Dispose()
        SourceReport.Dispose()
        ardtKoreliste.Dispose()

    End Sub
#End Region

End Class
