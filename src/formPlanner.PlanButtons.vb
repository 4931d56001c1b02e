' Button handlers for the day plan form read the selected tree node, whose name is a type letter
' followed by a numeric id, and act on it for the date in Plandato. Most handlers run the same
' chain: lock the passenger and/or fare for that date, change the passenger's status, link the
' passenger back to the fare, recalculate the fare, then rebuild the three plan trees through
' DagsPlan2021.buildDagsplanTrees. The class fields p, t and Besked carry ids and text between
' these calls. Option Compare Text makes every letter test on node names case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class formPlanner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only passenger nodes do anything here. After the edit dialog returns OK, the parent node's
    ''' id is locked as the fare and recalculated. The trees are rebuilt with that fare id and a
    ''' change note is pushed for it. The V and T cases exit without action.
    ''' </summary>
    Private Sub btnEditPassager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditPassager.Click
        If TreeViewPlan.SelectedNode Is Nothing Then Exit Sub
        Select Case Mid(TreeViewPlan.SelectedNode.Name, 1, 1)
            Case "V" 'Vogn
                Exit Select
            Case "T"
                Exit Select
            Case "P" 'Passager
                Dim PassagerRet As New FormRedigerPassager

                ' Mid from position 2 drops the type letter, so a node named "P1234" gives 1234.
                ' CInt throws if the remainder is not numeric or exceeds the Integer range.
                PassagerRet.PassagerID = CInt(Mid(TreeViewPlan.SelectedNode.Name, 2))
                ' Formatting to "dd-MM-yyyy" and parsing back with CDate drops the time of day
                ' from the picker. The same round trip is repeated for every date passed on in
                ' this file.
                PassagerRet.Dato = CDate(Plandato.Value.ToString("dd-MM-yyyy"))
                If PassagerRet.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                    Locking.recalcFare(t)

                    DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
                    ' The wait cursor covers only the note push, not the recalculation and rebuild
                    ' before it.
                    Me.Cursor = Cursors.WaitCursor
                    PushExpoNotes.PushNote(t, 0, CDate(Plandato.Value.ToString("dd-MM-yyyy")), "Ændret tur", "")
                    Me.Cursor = Cursors.Default
                End If
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' A planned passenger node is marked as a wasted trip. Both locks are taken first, so
    ''' forgaevesPassager receives the locked passenger id. Passenger2Fare and recalcFare then bring
    ''' the parent fare up to date before the rebuild. No note is pushed.
    ''' </summary>
    Private Sub btnForgaeves_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForgaeves.Click
        Me.Cursor = Cursors.WaitCursor


        If TreeViewPlan.SelectedNode IsNot Nothing Then

            If Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "P" Then
                p = Locking.LockPassenger(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                Passager.forgaevesPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                Locking.Passenger2Fare(p, t)
                Locking.recalcFare(t)
                DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
            End If

        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This handler follows the same sequence as the wasted-trip handler, but calls udeblivPassager
    ''' instead.
    ''' </summary>
    Private Sub btnUdeblevet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdeblevet.Click

        Me.Cursor = Cursors.WaitCursor

        If TreeViewPlan.SelectedNode IsNot Nothing Then

            If Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "P" Then
                p = Locking.LockPassenger(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                Passager.udeblivPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                Locking.Passenger2Fare(p, t)
                Locking.recalcFare(t)
                DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
            End If

        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Cancellation works on either one passenger or a whole fare. In the passenger branch, the
    ''' parent node gives the fare id.
    ''' </summary>
    Private Sub btnAflyst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAflyst.Click

        Me.Cursor = Cursors.WaitCursor

        If TreeViewPlan.SelectedNode IsNot Nothing Then

            If Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "P" Then
                p = Locking.LockPassenger(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                Passager.aflysPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                Locking.Passenger2Fare(p, t)

                Locking.recalcFare(t)
                DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
                PushExpoNotes.PushNote(t, 0, CDate(Plandato.Value.ToString("dd-MM-yyyy")), "Aflyst passagér", "")
            ElseIf Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "T" Then
                ' In the T branch, each child node is treated as a passenger of this fare and is
                ' cancelled and linked to it. recalcFare runs once, after the loop, so the fare is
                ' recalculated with all of its children already cancelled.
                t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                For Each PassagerNode As TreeNode In TreeViewPlan.SelectedNode.Nodes
                    p = Locking.LockPassenger(CLng(Mid(PassagerNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                    Passager.aflysPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                    Locking.Passenger2Fare(p, t)
                Next
                Locking.recalcFare(t)
                DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)

                PushExpoNotes.PushNote(t, 0, CDate(Plandato.Value.ToString("dd-MM-yyyy")), "Aflyst tur", "")
            End If
        End If
        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' After confirmation, every passenger on the date is cancelled across all three trees.
    ''' Unplanned passengers are cancelled directly. In the unplanned-fares tree, only nodes
    ''' starting with "T" are walked. In the plan tree, nodes are assumed to be nested vehicle, then
    ''' fare, then passenger. Here the fares are locked, but Passenger2Fare and recalcFare are not
    ''' called. The rebuild passes 0 as the selection id.
    ''' </summary>
    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAll.Click
        If MessageBox.Show("Vil du aflyse alle ture den " & Plandato.Value.ToString("d. MMMM yyyy") & " ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Cursor = Cursors.WaitCursor

            For Each PassagerNode As TreeNode In TreeViewUnplanned.Nodes
                p = Locking.LockPassenger(CLng(Mid(PassagerNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                Passager.aflysPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
            Next
            For Each TurNode As TreeNode In TreeViewUnplanTure.Nodes
                If Mid(TurNode.Name, 1, 1) = "T" Then
                    Me.t = Locking.LockFare(CLng(Mid(TurNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                    For Each PassagerNode As TreeNode In TurNode.Nodes
                        p = Locking.LockPassenger(CLng(Mid(PassagerNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                        Passager.aflysPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                    Next
                End If
            Next
            ' Every second-level node is parsed as a fare id, so any child of a top-level node
            ' whose name is not numeric after its first character throws here.
            For Each VognNode As TreeNode In TreeViewPlan.Nodes 'Passagerer i planlagte ture
                For Each TurNode As TreeNode In VognNode.Nodes
                    Me.t = Locking.LockFare(CLng(Mid(TurNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                    For Each PassagerNode As TreeNode In TurNode.Nodes
                        p = Locking.LockPassenger(CLng(Mid(PassagerNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                        Passager.aflysPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                    Next
                Next
            Next

            DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)

            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' This handler mirrors btnAflyst_Click in structure, calling koertPassager on one passenger or
    ''' on every child of a fare. The notes pushed carry the text for an undone cancellation.
    ''' </summary>
    Private Sub btnKoert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKoert.Click

        Me.Cursor = Cursors.WaitCursor

        If TreeViewPlan.SelectedNode IsNot Nothing Then

            If Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "P" Then
                p = Locking.LockPassenger(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Parent.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                Passager.koertPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                Locking.Passenger2Fare(p, t)

                Locking.recalcFare(t)
                DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
                PushExpoNotes.PushNote(t, 0, CDate(Plandato.Value.ToString("dd-MM-yyyy")), "Annulleret aflyst passagér", "")
            ElseIf Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "T" Then
                t = Locking.LockFare(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                For Each PassagerNode As TreeNode In TreeViewPlan.SelectedNode.Nodes
                    p = Locking.LockPassenger(CLng(Mid(PassagerNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))

                    Passager.koertPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                    Locking.Passenger2Fare(p, t)
                Next
                Locking.recalcFare(t)
                DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)

                PushExpoNotes.PushNote(t, 0, CDate(Plandato.Value.ToString("dd-MM-yyyy")), "Annulleret Aflyst tur", "")
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnKontantPris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKontantPris.Click
        ' The new TreeNode is replaced at once by the selection.
        Dim TN As New TreeNode
        TN = TreeViewPlan.SelectedNode

        If TN Is Nothing Then
            Exit Sub
        Else
            ' The cash-price dialog opens only for a T node, and its result is not checked.
            If Mid(TN.Name, 1, 1) = "T" Then
                With New FormPrisSaetKontantTur
                    .KoreTurID = CLng(Mid(TN.Name, 2))
                    .Dato = CDate(Plandato.Value.ToString("dd-MM-yyyy"))
                    .ShowDialog()
                End With
            End If
        End If

        ' The rebuild runs for any selected node type and takes its id from the node name. For a P
        ' or V node, that id is the passenger's or vehicle's own number, not a fare id.
        DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, CLng(Mid(TN.Name, 2)))
        TN = Nothing
    End Sub

    ''' <summary>
    ''' A message is sent only for a V node. The node's id becomes the second PushNote argument,
    ''' with 0 in the fare position, the reverse of the fare notes elsewhere. The date sent is
    ''' today, not the plan date.
    ''' </summary>
    Private Sub btnSendBesked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendBesked.Click
        Dim VagtID As Integer

        If TreeViewPlan.SelectedNode Is Nothing Then Exit Sub
        If Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "V" Then 'Vogn
            Besked = InputBox("Send meddelelse til vogn", , "Meddelelse")

            Me.Cursor = Cursors.WaitCursor
            ' If the input box is cancelled, it returns an empty string, so nothing is sent.
            If Besked <> String.Empty Then
                VagtID = CInt(Mid(TreeViewPlan.SelectedNode.Name, 2))
                PushExpoNotes.PushNote(0, VagtID, CDate(Today.ToString("dd-MM-yyyy")), "Besked fra kontoret", Besked)
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The restriction dialog opens for a V node, using the node's id and the plan date. The trees
    ''' are rebuilt only when the dialog returns OK.
    ''' </summary>
    Private Sub btnSpaerring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpaerring.Click
        Dim VagtID As Long

        If TreeViewPlan.SelectedNode Is Nothing Then Exit Sub
        If Mid(TreeViewPlan.SelectedNode.Name, 1, 1) = "V" Then 'Vogn

            VagtID = CLng(Mid(TreeViewPlan.SelectedNode.Name, 2))
            With New FormSetSpaerring
                .VagtID = VagtID
                .Dato = CDate(Plandato.Value.ToString("dd-MM-yyyy"))
                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)

                End If
            End With
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If TreeViewPlan.SelectedNode Is Nothing Then Exit Sub
        Select Case Mid(TreeViewPlan.SelectedNode.Name, 1, 1)
            Case "V" 'Vogn
                Exit Select
            Case "T"
                Exit Select
            Case "P" 'Passager
                ' The passenger row is looked up in DagsPlan2021.DagsplanPassager by the node's
                ' id. Its fields supply the arguments for resetPassager.
                With DagsPlan2021.DagsplanPassager.FindByPassagerID(CLng(Mid(TreeViewPlan.SelectedNode.Name, 2)))
                    ' A row with no master ident but a date set gets the delete prompt; every
                    ' other row gets the reset-to-master prompt. Both branches make the same
                    ' resetPassager call, so only the wording of the question differs.
                    If .IsMasterPassagerIdentNull AndAlso Not .IsDatoNull Then
                        If MessageBox.Show("Vil du slette passagereren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            Passager.resetPassager(.PassagerID, CDate(Plandato.Value.ToString("dd-MM-yyyy")), .KoreTurIdent)
                            DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
                        End If
                    Else
                        If MessageBox.Show("Vil du resette passagereren til master ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            Passager.resetPassager(.PassagerID, CDate(Plandato.Value.ToString("dd-MM-yyyy")), .KoreTurIdent)
                            DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
                        End If
                    End If
                End With
                Exit Select

        End Select
    End Sub

    Private Sub btnDanBilag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDanBilag.Click
        Me.Cursor = Cursors.WaitCursor

        ' AutoLock is run for the whole plan date with True as its second argument. The trees are
        ' then rebuilt with no selection.
        Locking.AutoLock(CDate(Plandato.Value.ToString("dd-MM-yyyy")), True)
        DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This handler works on the unplanned-passenger tree and marks the passenger as a wasted trip
    ''' after a Yes answer. No fare is locked, linked or recalculated. The passenger id is passed as
    ''' the rebuild's selection id.
    ''' </summary>
    Private Sub btnIPForgaeves_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIPForgaeves.Click
        If TreeViewUnplanned.SelectedNode IsNot Nothing Then
            If Mid(TreeViewUnplanned.SelectedNode.Name, 1, 1) = "P" Then
                Select Case MessageBox.Show("Er der kørt forgæves efter passagereren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    Case System.Windows.Forms.DialogResult.Yes
                        p = Locking.LockPassenger(CLng(Mid(TreeViewUnplanned.SelectedNode.Name, 2)), CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                        Passager.forgaevesPassager(p, CDate(Plandato.Value.ToString("dd-MM-yyyy")))
                        DagsPlan2021.buildDagsplanTrees(CDate(Plandato.Value.ToString("dd-MM-yyyy")), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)

                    ' Any answer other than Yes leaves the passenger unchanged.
                    Case Else
                End Select
            End If
        End If
    End Sub

End Class
