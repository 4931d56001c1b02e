''' <summary>
''' Reassigns a passenger's rows to a receiving trip, saves them, then recalculates fares on the
''' trips left and the trips joined, but only when the MasterOverWritePlan setting is on. The
''' module-level tables and adapters are reused on each call and are pointed at one connection
''' string before filling. Missing receiving rows are created per date through Locking.LockFare.
''' </summary>
Module ModulePushToDagsPlan

    Private Pass As dsPushToDagsPlan.PassDataTable = New dsPushToDagsPlan.PassDataTable()
    Private taPass As dsPushToDagsPlanTableAdapters.PassTableAdapter = New dsPushToDagsPlanTableAdapters.PassTableAdapter()
    Private AfgivendeTure As dsPushToDagsPlan.AfgTureDataTable = New dsPushToDagsPlan.AfgTureDataTable()
    Private taAfgivendeTure As dsPushToDagsPlanTableAdapters.AfgTureTableAdapter = New dsPushToDagsPlanTableAdapters.AfgTureTableAdapter()
    Private ModtagendeTure As dsPushToDagsPlan.ModtTureDataTable = New dsPushToDagsPlan.ModtTureDataTable()
    Private taModtagendeTure As dsPushToDagsPlanTableAdapters.ModtTureTableAdapter = New dsPushToDagsPlanTableAdapters.ModtTureTableAdapter()
    Private M As dsPushToDagsPlan.ModtTureRow
    Private T As Long

    Public Sub PushPass2DagsPlan(ByVal PassagerID As Long, ByVal ModtagendeTur As Long)
        If My.Settings.MasterOverWritePlan Then

            taPass.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taAfgivendeTure.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taModtagendeTure.Connection.ConnectionString = rdSettings.Settings.rdConnStr

            taPass.Fill(Pass, PassagerID)
            taAfgivendeTure.Fill(AfgivendeTure, PassagerID)
            taModtagendeTure.Fill(ModtagendeTure, ModtagendeTur)
            For Each P As dsPushToDagsPlan.PassRow In Pass.Rows
                ' A miss means the passenger's current trip and date is not among the receiving
                ' trip's loaded rows, so a trip ID for that date comes from Locking.LockFare.
                M = ModtagendeTure.FindByKoreTurIDDato(P.KoreTurIdent, P.Dato)
                If M Is Nothing Then
                    M = ModtagendeTure.NewModtTureRow()
                    M.KoreTurID = Locking.LockFare(ModtagendeTur, P.Dato)
                    M.Dato = P.Dato
                    ' FindBy matches on the table key, so adding a key already present would fail
                    ' as a duplicate.
                    If ModtagendeTure.FindByKoreTurIDDato(M.KoreTurID, M.Dato) Is Nothing Then
                        ModtagendeTure.AddModtTureRow(M)
                    End If
                    P.KoreTurIdent = M.KoreTurID
                Else

                    P.KoreTurIdent = M.KoreTurID


                End If
            Next
            ' Marks the new rows unchanged; no adapter saves this table, and it only drives the
            ' recalculation loop below.
            ModtagendeTure.AcceptChanges()
            taPass.Update(Pass)
            ' Recalculation runs after the passenger update, for every trip given up and every
            ' receiving trip.
            For Each a As dsPushToDagsPlan.AfgTureRow In AfgivendeTure
                Call Locking.recalcFare(a.KoreTurIdent)
            Next
            For Each M In ModtagendeTure.Rows
                Call Locking.recalcFare(M.KoreTurID)
            Next
        End If
    End Sub
End Module
