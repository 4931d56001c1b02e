' Handles the planner's buttons for passengers that are not yet planned, shown in two tree views:
' one of individual passengers and one of passengers grouped under fares. Each handler reads the
' selected node's name, where a leading "P" marks a passenger and the remaining characters are its
' ID. It acts on that passenger for the date chosen in Plandato, then calls buildDagsplanTrees to
' redraw all three trees. The group handlers also take the fare ID from the parent node, pass the
' passenger to that fare and recalculate it. Option Compare Text makes the "P" test
' case-insensitive.
Option Compare Text

Partial Public Class formPlanner
    Inherits System.Windows.Forms.Form

#Region "Individual Planning"
    Private Sub btnIPUdeblevet_Click(sender As Object, e As EventArgs) Handles btnIPUdeblevet.Click
        ' With no node selected, the handler does nothing; this check has to run before Name is
        ' read.
        If TreeViewUnplanned.SelectedNode Is Nothing Then
        Else
            ' A node named "P42" gives "P" from Mid(name, 1, 1) and "42" from Mid(name, 2); a node
            ' with any other prefix is ignored.
            If Mid(TreeViewUnplanned.SelectedNode.Name, 1, 1) = "P" Then
                If MessageBox.Show("Er passagereren udeblevet ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' Every call here passes the date as text in day-month-year form, with a
                    ' two-digit day and month. The result of LockPassenger goes into the shared
                    ' field p, which is passed to udeblivPassager and then to the rebuild.
                    p = LockPassenger(Mid(TreeViewUnplanned.SelectedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                    Passager.udeblivPassager(p, Plandato.Value.ToString("dd-MM-yyyy"))
                    buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
                End If
            End If
        End If
    End Sub
    Private Sub btnIPAflyst_Click(sender As Object, e As EventArgs) Handles btnIPAflyst.Click
        If TreeViewUnplanned.SelectedNode Is Nothing Then
        Else
            If Mid(TreeViewUnplanned.SelectedNode.Name, 1, 1) = "P" Then
                ' Cancelling follows the same steps as a no-show, after its own confirmation.
                If MessageBox.Show("Vil du aflyse passagereren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    p = LockPassenger(Mid(TreeViewUnplanned.SelectedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                    Passager.aflysPassager(p, Plandato.Value.ToString("dd-MM-yyyy"))
                    buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
                End If
            End If
        End If
    End Sub
    Private Sub btnIPKoert_Click(sender As Object, e As EventArgs) Handles btnIPKoert.Click
        If TreeViewUnplanned.SelectedNode Is Nothing Then
        Else
            If Mid(TreeViewUnplanned.SelectedNode.Name, 1, 1) = "P" Then
                ' Unlike the no-show and cancel buttons, this one marks the passenger as driven
                ' without asking for confirmation.
                p = LockPassenger(Mid(TreeViewUnplanned.SelectedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                Passager.koertPassager(p, Plandato.Value.ToString("dd-MM-yyyy"))
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
            End If
        End If
    End Sub
    Private Sub btnIPNy_Click(sender As Object, e As EventArgs) Handles btnIPNy.Click
        Dim edt As New FormRedigerPassager
        ' No selection is read here; ID 0 goes to the edit form, and the trees are rebuilt only
        ' when the form closes with OK.
        edt.PassagerID = 0
        edt.Dato = Plandato.Value.ToString("dd-MM-yyyy")
        If edt.ShowDialog = DialogResult.OK Then
            buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
        End If
    End Sub
    Private Sub btnIPEditPassenger_Click(sender As Object, e As EventArgs) Handles btnIPEditPassenger.Click
        If TreeViewUnplanned.SelectedNode Is Nothing Then
        Else
            If Mid(TreeViewUnplanned.SelectedNode.Name, 1, 1) = "P" Then
                Dim edt As New FormRedigerPassager
                ' CInt converts the text after the "P" into the integer ID given to the form.
                edt.PassagerID = CInt(Mid(TreeViewUnplanned.SelectedNode.Name, 2))
                edt.Dato = Plandato.Value.ToString("dd-MM-yyyy")
                If edt.ShowDialog = DialogResult.OK Then
                    buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
                End If
            End If
        End If
    End Sub
    Private Sub btnIPKviktur_Click(sender As Object, e As EventArgs) Handles btnIPKviktur.Click
    End Sub
    Private Sub btnIPReset_Click(sender As Object, e As EventArgs) Handles btnIPReset.Click
        ' Change the passenger to original
        If TreeViewUnplanned.SelectedNode Is Nothing Then
        Else
            If Mid(TreeViewUnplanned.SelectedNode.Name, 1, 1) = "P" Then
                Dim psg As dsDagsPlan2021.DagsPlanPassagererRow = DagsPlan2021.DagsplanPassager.FindByPassagerID(Mid(TreeViewUnplanned.SelectedNode.Name, 2))
                ' A row with no master ident but with a date gets the delete prompt, and any other
                ' row gets the reset-to-master prompt. Both branches make the same resetPassager
                ' call, so only the question differs.
                If psg.IsMasterPassagerIdentNull AndAlso Not psg.IsDatoNull Then
                    If MessageBox.Show("Vil du slette passagereren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Passager.resetPassager(psg.PassagerID, Plandato.Value.ToString("dd-MM-yyyy"), 0)
                        buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
                    End If
                Else
                    If MessageBox.Show("Vil du resette passagereren til master ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Passager.resetPassager(psg.PassagerID, Plandato.Value.ToString("dd-MM-yyyy"), 0)
                        buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, 0)
                    End If
                End If
                ' The row reference is cleared once the choice has been handled.
                psg = Nothing
            End If
        End If
    End Sub
#End Region
#Region "Group Planning"
    Private Sub btnGrpEditPassenger_Click(sender As Object, e As EventArgs) Handles btnGrpEditPassenger.Click
        If TreeViewUnplanTure.SelectedNode Is Nothing Then
        Else
            ' In the grouped tree, passenger nodes sit under a fare node whose name also has a
            ' one-character prefix before the fare ID.
            Dim nodeType As String = Mid(TreeViewUnplanTure.SelectedNode.Name, 1, 1)
            If nodeType = "P" Then
                Dim edt As New FormRedigerPassager
                ' The ID text is assigned here without CInt, so it relies on implicit conversion.
                edt.PassagerID = Mid(TreeViewUnplanTure.SelectedNode.Name, 2)
                edt.Dato = Plandato.Value.ToString("dd-MM-yyyy")
                If edt.ShowDialog = DialogResult.OK Then
                    ' The parent fare is looked up and recalculated only after an OK edit, and the
                    ' rebuild then receives the fare result t instead of a passenger.
                    t = LockFare(Mid(TreeViewUnplanTure.SelectedNode.Parent.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                    recalcFare(t)
                    buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, t)
                End If
            End If
        End If
    End Sub

    Private Sub btnGroupKoert_Click(sender As Object, e As EventArgs) Handles btnGroupKoert.Click
        If TreeViewUnplanTure.SelectedNode Is Nothing Then
        Else
            If Mid(TreeViewUnplanTure.SelectedNode.Name, 1, 1) = "P" Then
                ' The passenger and its parent fare are both fetched before any change. The steps
                ' then run as status change, Passenger2Fare, recalcFare and rebuild, so the fare
                ' is recalculated after the passenger's new status is set.
                p = LockPassenger(Mid(TreeViewUnplanTure.SelectedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                t = LockFare(Mid(TreeViewUnplanTure.SelectedNode.Parent.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                Passager.koertPassager(p, Plandato.Value.ToString("dd-MM-yyyy"))
                Passenger2Fare(p, t)
                recalcFare(t)
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
            End If
        End If
    End Sub
    Private Sub btnGroupAflys_Click(sender As Object, e As EventArgs) Handles btnGroupAflys.Click
        If TreeViewUnplanTure.SelectedNode Is Nothing Then
        Else
            If Mid(TreeViewUnplanTure.SelectedNode.Name, 1, 1) = "P" Then
                p = LockPassenger(Mid(TreeViewUnplanTure.SelectedNode.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                t = LockFare(Mid(TreeViewUnplanTure.SelectedNode.Parent.Name, 2), Plandato.Value.ToString("dd-MM-yyyy"))
                ' Cancelling uses the same sequence as the driven button, with aflysPassager in
                ' its place and likewise no confirmation.
                Passager.aflysPassager(p, Plandato.Value.ToString("dd-MM-yyyy"))
                Passenger2Fare(p, t)
                recalcFare(t)
                buildDagsplanTrees(Plandato.Value.ToString("dd-MM-yyyy"), TreeViewPlan, TreeViewUnplanned, TreeViewUnplanTure, p)
            End If
        End If
    End Sub
#End Region
End Class
