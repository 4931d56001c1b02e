''' <summary>
''' Dialog that saves a blocked ("SPÆRRET") entry on a given date as a new KorePlanPassager row and
''' then passes that row to the Locking calls together with the shift in VagtID. Callers set VagtID
''' and Dato before showing the form. Saving returns OK and cancelling returns Cancel. Loading
''' points the adapter at the configured connection and pre-fills the place text.
''' </summary>
Public Class FormSetSpaerring
    Public VagtID As Long
    Public Dato As Date
    Dim t As Long

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        Dim KorePlanPassagerTable As New PlannerPassagerer.KorePlanPassagerDataTable
        Dim KorePlanPassagerAdapter As New calvaNex.PlannerPassagererTableAdapters.KorePlanPassagerTableAdapter
        KorePlanPassagerAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Dim NyKoreAfgang As PlannerPassagerer.KorePlanPassagerRow = KorePlanPassagerTable.NewKorePlanPassagerRow
        NyKoreAfgang.KoreTurIdent = 0
        NyKoreAfgang.KorselIdent = 0
        NyKoreAfgang.SetMasterPassagerIdentNull()
        NyKoreAfgang.Dato = Dato
        ' Weekday returns 1–7 with Sunday as 1 by default, so a Monday date stores 2.
        NyKoreAfgang.AutoType = Weekday(Dato)
        NyKoreAfgang.SetAutoDatoNull()
        NyKoreAfgang.KoreUger = 1
        NyKoreAfgang.RekvirentIdent = 0
        NyKoreAfgang.KundeIdent = 0
        NyKoreAfgang.SetAntalPassagererNull()
        NyKoreAfgang.Status = 0
        NyKoreAfgang.AfgangTid = AfgangTidMaskedTextBox.Text
        NyKoreAfgang.Afgangsted = AfgangStedTextBox.Text
        NyKoreAfgang.AnkomstSted = AfgangStedTextBox.Text
        NyKoreAfgang.AnkomstTid = AnkomstTidMaskedTextBox.Text
        NyKoreAfgang.SetBemærkningNull()
        NyKoreAfgang.Distance = 0
        NyKoreAfgang.Pris = 0
        NyKoreAfgang.Gruppe = 0
        NyKoreAfgang.SetBagageNull()
        NyKoreAfgang.SetKundeNummerNull()
        NyKoreAfgang.SetKundeNavnNull()

        KorePlanPassagerTable.AddKorePlanPassagerRow(NyKoreAfgang)

        ' Update writes the new row to the database, and PassagerID is read from it only after
        ' this call.
        KorePlanPassagerAdapter.Update(KorePlanPassagerTable)

        ' The value createFare returns is held in t and passed to both calls that follow, tying
        ' the passenger row and VagtID to it.
        t = Locking.createFare(NyKoreAfgang.PassagerID, Dato)
        Locking.Passenger2Fare(NyKoreAfgang.PassagerID, t)
        Locking.Koretur2Vagt(t, VagtID)

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub FormSetSpaerring_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KorePlanTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        ' This pre-filled text becomes both Afgangsted and AnkomstSted when the entry is saved.
        AfgangStedTextBox.Text = "SPÆRRET ..."
    End Sub

    Private Sub ButtonFortryd_Click(sender As Object, e As EventArgs) Handles ButtonFortryd.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
End Class
