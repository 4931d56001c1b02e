' Lists customers and shows a week plan for the one selected in the grid. Load points all six
' table adapters at the shared connection string, fills the customer list and moves it to
' currKundeID. Selecting a row sets the shared Kunde field, which Activated and the edit handler
' read. Selecting also reloads that customer's week plan, toggles the price controls and clears
' planned transports. The new and edit handlers open FormKundeKortEdit modally and, on OK, reload
' and reposition the list the same way Load does.
Partial Public Class formKundeKort
    Inherits System.Windows.Forms.Form

    Private Sub formKundeKort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection strings are set here, before the first Fill, so every later Fill in this
        ' form uses the shared setting.
        Me.KommunerTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KunderTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.FirmaTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.PlanlagtTransportTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KundeUgePlanTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        ' A RekvirentID of 0 loads every customer. Any other value loads only that requester's
        ' customers, with today's date passed to the query.
        If My.Settings.RekvirentID = 0 Then
            Me.KunderTableAdapter.Fill(Me.DsKundeKort.Kunder)
        Else
            Me.KunderTableAdapter.FillByRekvirent(Me.DsKundeKort.Kunder, My.Settings.RekvirentID, Today)
        End If
        ' Find returns -1 when no row has that KundeID.
        Me.BindingSource1.Position = Me.BindingSource1.Find("KundeID", currKundeID)
    End Sub
    Private Sub formKundeKort_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Every activation resets the range to 7 days back through 21 days ahead, a 28-day window.
        KalenderFra.Value = Today.AddDays(-7)
        KalenderTil.Value = Today.AddDays(21)
        setFilter()
        ' Kunde is Nothing while no row is selected, and then the week plan is not reloaded.
        If Not Kunde Is Nothing Then
            Me.BindingSource1.Position = Me.BindingSource1.Find("KundeID", Kunde.KundeID)
            Me.KundeUgePlanTableAdapter.Fill(Me.DsKundeKort.KundeUgePlan, Kunde.KundeID)
            ' The price column and the price-setting button show only when PrisKode is 0.
            KundeUgePlanDataGridView.Columns("DataGridViewTextBoxColumn75").Visible = (Kunde.PrisKode = 0)
            ButtonPrisSatning.Visible = (Kunde.PrisKode = 0)
        End If
    End Sub
    Private Sub KunderDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles KunderDataGridView.SelectionChanged
        ' Mono's grid clears its selection while the closing form disposes it; the week plan grid is gone by then.
        If Disposing Then Return
        If KunderDataGridView.SelectedRows.Count > 0 Then
            ' The KundeID is read from the selected row's DataGridViewTextBoxColumn16 cell and
            ' used to look up the typed row by key.
            Kunde = Me.DsKundeKort.Kunder.FindByKundeID(KunderDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value)
            Me.KundeUgePlanTableAdapter.Fill(Me.DsKundeKort.KundeUgePlan, Kunde.KundeID)
            KundeUgePlanDataGridView.Columns("DataGridViewTextBoxColumn75").Visible = (Kunde.PrisKode = 0)
            ButtonPrisSatning.Visible = (Kunde.PrisKode = 0)
        Else
            Kunde = Nothing
            KundeUgePlanDataGridView.Columns("DataGridViewTextBoxColumn75").Visible = False
            ButtonPrisSatning.Visible = False
        End If
        ' This runs on every selection change, even when the selection is empty, so no planned
        ' transports from the previous customer stay shown.
        Me.DsKundeKort.PlanlagtTransport.Clear()

    End Sub


    Private Sub btnNyKunde_Click(sender As Object, e As EventArgs) Handles btnNyKunde.Click
        Dim EditForm As New FormKundeKortEdit
        ' Unlike the edit handler, which passes the selected customer's ID, this passes 0.
        EditForm.KundeID = 0
        If EditForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If My.Settings.RekvirentID = 0 Then
                Me.KunderTableAdapter.Fill(Me.DsKundeKort.Kunder)
            Else
                Me.KunderTableAdapter.FillByRekvirent(Me.DsKundeKort.Kunder, My.Settings.RekvirentID, Today)
            End If
            ' The list is repositioned by currKundeID, where FormKundeKortEdit has put the ID of
            ' the customer that was just saved.
            Me.BindingSource1.Position = Me.BindingSource1.Find("KundeID", currKundeID)
        End If
    End Sub

    Private Sub ButtonRedigerKunde_Click(sender As Object, e As EventArgs) Handles ButtonRedigerKunde.Click,
        KunderDataGridView.DoubleClick
        ' A double-click on the grid also runs this handler, and nothing happens while no customer
        ' is selected.
        If Not Kunde Is Nothing Then
            Dim EditForm As New FormKundeKortEdit
            EditForm.KundeID = Kunde.KundeID
            If EditForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If My.Settings.RekvirentID = 0 Then
                    Me.KunderTableAdapter.Fill(Me.DsKundeKort.Kunder)
                Else
                    Me.KunderTableAdapter.FillByRekvirent(Me.DsKundeKort.Kunder, My.Settings.RekvirentID, Today)
                End If
                ' The list is reloaded with the same requester rule as Load, so its contents stay
                ' consistent after the edit.
                Me.BindingSource1.Position = Me.BindingSource1.Find("KundeID", currKundeID)
            End If

        End If

    End Sub

End Class
