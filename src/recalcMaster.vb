Option Compare Text

''' <summary>
''' Recalculates a master trip (a KorePlan row without a date) from its master passengers, as
''' Locking.recalcFare does for a dated trip: the earliest pickup and the latest drop-off give the
''' trip's times and places. Passengers outside their own or their customer's date range are
''' skipped unless every passenger is; then all of them count.
''' </summary>
Module recalcMaster

    Dim tblKorePlan As New dsRecalcMaster.KorePlanDataTable
    Dim taKorePlan As New dsRecalcMasterTableAdapters.KorePlanTableAdapter
    Dim Tur As dsRecalcMaster.KorePlanRow

    Dim tblPassager As New dsRecalcMaster.PassagerDataTable
    Dim taPassager As New dsRecalcMasterTableAdapters.PassagerTableAdapter

    Public Sub recalcMstr(ByVal KoreTurID As Long)

        taKorePlan.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        taKorePlan.Fill(tblKorePlan, KoreTurID)
        taPassager.Fill(tblPassager, KoreTurID)
        ' A trip without passengers is left as it is; deleting it is ButtonSletTur's job.
        If tblKorePlan.Rows.Count = 0 OrElse tblPassager.Rows.Count = 0 Then Exit Sub
        Tur = tblKorePlan.Rows.Item(0)

        ' The adapter gives open date ranges as yesterday and tomorrow; a passenger without a
        ' customer has no customer range.
        Dim Aktive As New List(Of dsRecalcMaster.PassagerRow)
        For Each Pass As dsRecalcMaster.PassagerRow In tblPassager
            If Pass.MasterStartDato <= Today AndAlso Today <= Pass.MasterSlutDato _
                AndAlso (Pass.IsKundeStartDatoNull OrElse Pass.KundeStartDato <= Today) _
                AndAlso (Pass.IsKundeSlutDatoNull OrElse Today <= Pass.KundeSlutDato) Then
                Aktive.Add(Pass)
            End If
        Next
        If Aktive.Count = 0 Then Aktive.AddRange(tblPassager)

        ' Times are HH:mm text, so they compare as text. An equal time also takes the place.
        Tur.SetAfgangTidNull()
        Tur.SetAnkomstTidNull()
        For Each Pass As dsRecalcMaster.PassagerRow In Aktive
            If Not Pass.IsAfgangTidNull AndAlso (Tur.IsAfgangTidNull OrElse Pass.AfgangTid <= Tur.AfgangTid) Then
                Tur.AfgangTid = Pass.AfgangTid
                If Pass.IsAfgangstedNull Then Tur.SetAfgangStedNull() Else Tur.AfgangSted = Pass.Afgangsted
            End If
            If Not Pass.IsAnkomstTidNull AndAlso (Tur.IsAnkomstTidNull OrElse Pass.AnkomstTid >= Tur.AnkomstTid) Then
                Tur.AnkomstTid = Pass.AnkomstTid
                If Pass.IsAnkomstStedNull Then Tur.SetAnkomstStedNull() Else Tur.AnkomstSted = Pass.AnkomstSted
            End If
        Next

        taKorePlan.Update(tblKorePlan)
    End Sub

End Module
