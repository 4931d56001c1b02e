''' <summary>
''' Loads the week-plan rows for KundeID, shows only those with price code 0 for editing, and on
''' save writes each such row's price to both the master and planned records before closing with OK;
''' cancelling closes with Cancel and writes nothing.
''' </summary>
Public Class FormKundeKortPrisSatning
    ''' <summary>
    ''' Must be set before the form is shown, because Load fills the table with it.
    ''' </summary>
    Public KundeID As Long
    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        For Each r As dsKundeKort.KundeUgePlanRow In Me.DsKundeKort.KundeUgePlan.Rows
            ' The binding filter only hides rows on screen, so the loop, which walks every filled
            ' row, checks the price code again.
            If r.Priskode = 0 Then
                Me.KundeUgePlanTableAdapter.UpdatePrisMaster(r.Pris, r.PassagerID)
                Me.KundeUgePlanTableAdapter.UpdatePrisPlanlagte(r.Pris, r.PassagerID, Today)
            End If
        Next
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormKundeKortPrisSatning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill.
        Me.KundeUgePlanTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KundeUgePlanTableAdapter.Fill(Me.DsKundeKort.KundeUgePlan, Me.KundeID)
        Me.KundeUgePlanBindingSource.Filter = "PrisKode = 0"
    End Sub
End Class
