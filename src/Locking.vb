' Creates dated, locked copies of master fares and passengers (masters whose Dato is null) for one
' day, and keeps each locked fare's times, places and status in step with its passengers. AutoLock
' runs a whole day. It selects the open fares for a date and locks each through LockFare, which
' reuses or creates the locked fare and then moves that fare's passengers onto it through
' LockAllPassengers; each locked fare is then passed to recalcFare. After the fares, AutoLock
' locks the remaining open passengers. All methods share the module-level tables, adapters and
' current-row fields, and each sets its adapters' connection strings from rdSettings before
' querying, so overlapping calls would share that state.
Option Compare Text

Module Locking

    ''' <summary>
    ''' Price-info row, adapter and table that copyFare and createFare use to read PrisKode and
    ''' SatsType for a RekvirentIdent.
    ''' </summary>
    Dim PrisInfo As dsRekvirent.RekvirentPrisInfoRow
    Dim taPrisInfo As New dsRekvirentTableAdapters.RekvirentPrisInfoTableAdapter
    Dim tblPrisInfo As New dsRekvirent.RekvirentPrisInfoDataTable

    ''' <summary>
    ''' Master fares, filled by one KoreTurID in LockFare; KoreturMaster holds the row being locked.
    ''' </summary>
    Dim tblKoreTurMaster As New dsLocking.KoreTurMasterDataTable
    Dim KoreturMaster As dsLocking.KoreTurMasterRow
    Dim taKoreTurMaster As New dsLockingTableAdapters.KoreTurMasterTableAdapter

    ''' <summary>
    ''' Locked fare copies; LockFare and createFare add rows here and save them through
    ''' taKoreTurLocked.
    ''' </summary>
    Dim tblKoreTurLocked As New dsLocking.KoreTurLockedDataTable
    Dim KoreTurLocked As dsLocking.KoreTurLockedRow
    Dim taKoreTurLocked As New dsLockingTableAdapters.KoreTurLockedTableAdapter


    ''' <summary>
    ''' Master passengers, filled by ID in LockPassenger and createFare, or by fare and date in
    ''' LockAllPassengers.
    ''' </summary>
    Dim tblPassagerMaster As New dsLocking.PassagerMasterDataTable
    Dim passagerMaster As dsLocking.PassagerMasterRow
    Dim taPassagerMaster As New dsLockingTableAdapters.PassagerMasterTableAdapter

    ''' <summary>
    ''' Locked passenger copies, looked up by passenger ID and date before a new copy is built.
    ''' </summary>
    Dim tblPassagerLocked As New dsLocking.PassagerLockedDataTable
    Dim PassagerLocked As dsLocking.PassagerLockedRow
    Dim taPassagerLocked As New dsLockingTableAdapters.PassagerLockedTableAdapter

    ''' <summary>
    ''' Days from today to the date passed to AutoLock; it is negative for past dates.
    ''' </summary>
    Dim Dage As Long = 0


    ''' <summary>
    ''' Fares and passengers that AutoLock selects as open for a weekday, a week-parity value and a
    ''' date.
    ''' </summary>
    Dim tblOpenFares As New dsLocking.OpenFaresDataTable
    Dim taOpenFares As New dsLockingTableAdapters.OpenFaresTableAdapter
    Dim OpenFare As dsLocking.OpenFaresRow

    Dim tblOpenPassengers As New dsLocking.OpenPassengersDataTable
    Dim taOpenPassengers As New dsLockingTableAdapters.OpenPassengersTableAdapter
    Dim OpenPassenger As dsLocking.OpenPassengersRow

    ''' <summary>
    ''' Fare and passenger rows that recalcFare reads and writes back; Tur is the fare being
    ''' recalculated.
    ''' </summary>
    Dim recalcTur As New dsLocking.recalcFareDataTable
    Dim TarecalcTur As New dsLockingTableAdapters.recalcFareTableAdapter
    Dim Tur As dsLocking.recalcFareRow

    Dim recalcPass As New dsLocking.recalcPassagerDataTable
    Dim tarecalcPass As New dsLockingTableAdapters.recalcPassagerTableAdapter

    ''' <summary>
    ''' Holds the adapter query result in Koretur2Vagt and Passenger2Fare.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Builds a PassagerLockedRow for the given date from a master passenger but does not add it;
    ''' the caller must add it to tblPassagerLocked and call Update. Nullable columns keep their
    ''' null state, a null Status becomes 0, and KoreTurIdent starts at 0 until a caller assigns a
    ''' fare.
    ''' </summary>
    Private Function copyPassenger(ByVal source As dsLocking.PassagerMasterRow, ByVal dato As Date) As dsLocking.PassagerLockedRow

        Dim Trg As dsLocking.PassagerLockedRow = tblPassagerLocked.NewPassagerLockedRow

        Trg.KoreTurIdent = 0
        If source.IsKorselIdentNull Then Trg.SetKorselIdentNull() Else Trg.KorselIdent = source.KorselIdent
        Trg.MasterPassagerIdent = source.PassagerID
        If source.IsMasterStartDatoNull Then Trg.SetMasterStartDatoNull() Else Trg.MasterStartDato = source.MasterStartDato
        If source.IsMasterSlutDatoNull Then Trg.SetMasterSlutDatoNull() Else Trg.MasterSlutDato = source.MasterSlutDato
        Trg.Dato = dato
        If source.IsAutoTypeNull Then Trg.SetAutoTypeNull() Else Trg.AutoType = source.AutoType
        If source.IsAutoDatoNull Then Trg.SetAutoDatoNull() Else Trg.SetAutoDatoNull()

        If source.IsKoreUgerNull Then Trg.SetKoreUgerNull() Else Trg.KoreUger = source.KoreUger

        If source.IsRekvirentIdentNull Then Trg.SetRekvirentIdentNull() _
            Else Trg.RekvirentIdent = source.RekvirentIdent
        If source.IsKundeIdentNull Then Trg.SetKundeIdentNull() Else Trg.KundeIdent = source.KundeIdent
        If source.IsAntalPassagererNull Then Trg.SetAntalPassagererNull() Else Trg.AntalPassagerer = source.AntalPassagerer

        If source.IsStatusNull Then Trg.Status = 0 Else Trg.Status = source.Status
        If source.IsAfgangTidNull Then Trg.SetAfgangTidNull() Else Trg.AfgangTid = source.AfgangTid
        If source.IsAnkomstTidNull Then Trg.SetAnkomstStedNull() Else Trg.AnkomstTid = source.AnkomstTid
        If source.IsAfgangstedNull Then Trg.SetAfgangstedNull() Else Trg.Afgangsted = source.Afgangsted
        If source.IsAnkomstStedNull Then Trg.SetAnkomstStedNull() Else Trg.AnkomstSted = source.AnkomstSted
        If source.IsBemærkningNull Then Trg.SetBemærkningNull() Else Trg.Bemærkning = source.Bemærkning
        If source.IsDistanceNull Then Trg.SetDistanceNull() Else Trg.Distance = source.Distance
        If source.IsPrisNull Then Trg.SetPrisNull() Else Trg.Pris = source.Pris
        If source.IsGruppeNull Then Trg.SetGruppeNull() Else Trg.Gruppe = source.Gruppe
        If source.IsBagageNull Then Trg.SetBagageNull() Else Trg.Bagage = source.Bagage

        If source.IsKundeNummerNull Then Trg.SetKundeNummerNull() Else Trg.KundeNummer = source.KundeNummer
        If source.IsKundeNavnNull Then Trg.SetKundeNavnNull() Else Trg.KundeNavn = source.KundeNavn

        Return Trg

    End Function

    ''' <summary>
    ''' Builds an unsaved KoreTurLockedRow for Dato from a master fare and links it back through
    ''' MasterKoreTurIdent. PrisKode and FakturaSats are looked up from the price info for the
    ''' fare's RekvirentIdent. PrisKode falls back to -1 and FakturaSats to 0 when the fare has no
    ''' RekvirentIdent, no price row exists or the field is null. The caller adds the row and saves
    ''' it.
    ''' </summary>
    Private Function copyFare(ByVal source As dsLocking.KoreTurMasterRow, ByVal Dato As Date) As dsLocking.KoreTurLockedRow
        taPrisInfo.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Dim Trg As dsLocking.KoreTurLockedRow = tblKoreTurLocked.NewKoreTurLockedRow

        Trg.Dato = Dato

        Trg.SetNUNull()
        If source.IsKorselIdentNull Then Trg.SetKorselIdentNull() Else Trg.KorselIdent = source.KorselIdent
        Trg.MasterKoreTurIdent = source.KoreTurID

        If source.IsAutoTypeNull Then Trg.SetAutoTypeNull() Else Trg.AutoType = source.AutoType
        If source.IsAutoDatoNull Then Trg.SetAutoDatoNull() Else Trg.SetAutoDatoNull()

        If source.IsAfgangTidNull Then Trg.SetAfgangTidNull() Else Trg.AfgangTid = source.AfgangTid
        If source.IsAnkomstTidNull Then Trg.SetAnkomstStedNull() Else Trg.AnkomstTid = source.AnkomstTid
        If source.IsAfgangStedNull Then Trg.SetAfgangStedNull() Else Trg.AfgangSted = source.AfgangSted
        If source.IsAnkomstStedNull Then Trg.SetAnkomstStedNull() Else Trg.AnkomstSted = source.AnkomstSted
        If source.IsBemarkningNull Then Trg.SetBemarkningNull() Else Trg.Bemarkning = source.Bemarkning

        If source.IsStatusNull Then Trg.Status = 0 Else Trg.Status = source.Status
        If source.IsPrisNull Then Trg.SetPrisNull() Else Trg.Pris = source.Pris
        If source.IsDistanceNull Then Trg.SetDistanceNull() Else Trg.Distance = source.Distance

        If Not (source.IsRekvirentIdentNull) Then
            Trg.RekvirentIdent = source.RekvirentIdent

            ' Only the first returned price row is used; any further rows are ignored.
            taPrisInfo.Fill(tblPrisInfo, Trg.RekvirentIdent)
            If tblPrisInfo.Rows.Count > 0 Then
                PrisInfo = tblPrisInfo.Rows.Item(0)
                If PrisInfo Is Nothing Then
                    Trg.PrisKode = -1
                    Trg.FakturaSats = 0
                Else
                    If PrisInfo.IsPriskodeNull Then
                        Trg.PrisKode = -1
                    Else
                        Trg.PrisKode = PrisInfo.Priskode
                    End If
                    If PrisInfo.IsSatsTypeNull Then
                        Trg.FakturaSats = 0
                    Else
                        Trg.FakturaSats = PrisInfo.SatsType
                    End If
                End If
                PrisInfo = Nothing
                tblPrisInfo.Dispose()
                taPrisInfo.Dispose()
            Else
                Trg.PrisKode = -1
                Trg.FakturaSats = 0
            End If
        Else
            Trg.PrisKode = -1
            Trg.FakturaSats = 0
        End If

        ' A new locked fare always starts with the invoice amount at 0 and the manual-change flag
        ' cleared.
        Trg.FakturaSatsBelob = 0
        Trg.ManualChanged = False

        If source.IsVognNummerNull Then Trg.SetVognNummerNull() Else Trg.VognNummer = source.VognNummer
        ' KoreUger is copied without a null check, so the master column must hold a value here or
        ' the typed property throws.
        Trg.KoreUger = source.KoreUger
        If source.IsVognNull Then Trg.SetVognNull() Else Trg.Vogn = source.Vogn
        If source.IsChaufforNull Then Trg.SetChaufforNull() Else Trg.Chauffor = source.Chauffor
        If source.IsVagtNull Then Trg.SetVagtNull() Else Trg.Vagt = source.Vagt
        ' Unlike the other columns, null driver pricing fields become 1 instead of staying null.
        If source.IsChaufforPrisKodeNull Then Trg.ChaufforPrisKode = 1 Else Trg.ChaufforPrisKode = source.ChaufforPrisKode
        If source.IsChaufforSatsNull Then Trg.ChaufforSats = 1 Else Trg.ChaufforSats = source.ChaufforSats
        If source.IsChaufforFastPrisNull Then Trg.ChaufforFastPris = 1 Else Trg.ChaufforFastPris = source.ChaufforFastPris
        If source.IschDistanceNull Then Trg.SetchDistanceNull() Else Trg.chDistance = source.chDistance
        If source.IschPrisNull Then Trg.SetchPrisNull() Else Trg.chPris = source.chPris
        If source.IschPrisTypeNull Then Trg.SetchPrisTypeNull() Else Trg.chPrisType = source.chPrisType
        If source.IschFlexNull Then Trg.SetchFlexNull() Else Trg.chFlex = source.chFlex
        If source.IschFlexBrugerBetalingNull Then Trg.SetchFlexBrugerBetalingNull() Else Trg.chFlexBrugerBetaling = source.chFlexBrugerBetaling
        If source.IschStartTidNull Then Trg.SetchStartTidNull() Else Trg.chStartTid = source.chStartTid
        If source.IschSlutTidNull Then Trg.SetchSlutTidNull() Else Trg.chSlutTid = source.chSlutTid
        If source.IsBeregnetTidNull Then Trg.SetBeregnetTidNull() Else Trg.BeregnetTid = source.BeregnetTid
        If source.IschAndetStartTidNull Then Trg.SetchAndetStartTidNull() Else Trg.chAndetStartTid = source.chAndetStartTid
        If source.IschAndetSlutTidNull Then Trg.SetchAndetSlutTidNull() Else Trg.chAndetSlutTid = source.chAndetSlutTid
        If source.IschAfregningNull Then Trg.SetchAfregningNull() Else Trg.chAfregning = source.chAfregning
        If source.IsOmsatningNull Then Trg.SetOmsatningNull() Else Trg.Omsatning = source.Omsatning
        Return Trg

    End Function

    ''' <summary>
    ''' Creates and saves a standalone locked fare for one passenger on Dato, with no master fare
    ''' (MasterKoreTurIdent null), and returns its KoreTurID. Times, places, status and price come
    ''' from the passenger master row, while vehicle, driver and shift data are null or 0. The
    ''' passenger with PassagerID must exist, because row 0 is read without a count check.
    ''' </summary>
    Public Function createFare(ByVal PassagerID As Long, ByVal Dato As Date) As Long

        taPrisInfo.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKoreTurLocked.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taPassagerMaster.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        taPassagerMaster.Fill(tblPassagerMaster, PassagerID)
        Dim Passager As dsLocking.PassagerMasterRow = tblPassagerMaster.Rows.Item(0)
        Dim Trg As dsLocking.KoreTurLockedRow

        ' Clearing first leaves only the new row in the table, so the Update below inserts just
        ' this fare.
        tblKoreTurLocked.Clear()
        Trg = tblKoreTurLocked.NewKoreTurLockedRow

        Trg.Dato = Dato
        Trg.SetNUNull()


        If Passager.IsKorselIdentNull Then Trg.SetKorselIdentNull() Else Trg.KorselIdent = Passager.KorselIdent
        Trg.SetMasterKoreTurIdentNull()
        If Passager.IsAutoTypeNull Then Trg.SetAutoTypeNull() Else Trg.AutoType = Passager.AutoType
        If Passager.IsAutoDatoNull Then Trg.SetAutoDatoNull() Else Trg.SetAutoDatoNull()

        If Passager.IsAfgangTidNull Then Trg.SetAfgangTidNull() Else Trg.AfgangTid = Passager.AfgangTid
        If Passager.IsAnkomstTidNull Then Trg.SetAnkomstStedNull() Else Trg.AnkomstTid = Passager.AnkomstTid
        If Passager.IsAfgangstedNull Then Trg.SetAfgangStedNull() Else Trg.AfgangSted = Passager.Afgangsted
        If Passager.IsAnkomstStedNull Then Trg.SetAnkomstStedNull() Else Trg.AnkomstSted = Passager.AnkomstSted
        Trg.SetBemarkningNull()

        If Passager.IsStatusNull Then Trg.Status = 0 Else Trg.Status = Passager.Status
        If Passager.IsPrisNull Then Trg.SetPrisNull() Else Trg.Pris = Passager.Pris
        If Passager.IsDistanceNull Then Trg.SetDistanceNull() Else Trg.Distance = Passager.Distance

        If Not (Passager.IsRekvirentIdentNull) Then
            Trg.RekvirentIdent = Passager.RekvirentIdent

            taPrisInfo.Fill(tblPrisInfo, Trg.RekvirentIdent)
            If tblPrisInfo.Rows.Count > 0 Then
                PrisInfo = tblPrisInfo.Rows.Item(0)
                If PrisInfo Is Nothing Then
                    Trg.PrisKode = -1
                    Trg.FakturaSats = 0
                Else
                    If PrisInfo.IsPriskodeNull Then
                        Trg.PrisKode = -1
                    Else
                        Trg.PrisKode = PrisInfo.Priskode
                    End If
                    If PrisInfo.IsSatsTypeNull Then
                        Trg.FakturaSats = 0
                    Else
                        Trg.FakturaSats = PrisInfo.SatsType
                    End If
                End If
                PrisInfo = Nothing
                tblPrisInfo.Dispose()
                taPrisInfo.Dispose()
            Else
                Trg.PrisKode = -1
                Trg.FakturaSats = 0
            End If
        Else
            Trg.PrisKode = -1
            Trg.FakturaSats = 0
        End If

        Trg.FakturaSatsBelob = 0
        Trg.ManualChanged = False

        Trg.SetVognNummerNull()
        Trg.KoreUger = Passager.KoreUger
        Trg.SetVognNull()
        Trg.SetChaufforNull()


        ' Shift, driver and settlement fields are set to 0 here rather than left null.
        Trg.Vagt = 0
        Trg.ChaufforPrisKode = 0
        Trg.ChaufforSats = 0
        Trg.ChaufforFastPris = 0
        Trg.chDistance = 0
        Trg.Distance = 0
        Trg.chPris = 0
        Trg.chPrisType = 0
        Trg.chFlex = 0
        Trg.chFlexBrugerBetaling = 0
        Trg.SetchStartTidNull()
        Trg.SetchSlutTidNull()
        Trg.BeregnetTid = 0
        Trg.SetchAndetStartTidNull()
        Trg.SetchAndetSlutTidNull()
        Trg.chAfregning = 0
        Trg.Omsatning = 0

        tblKoreTurLocked.AddKoreTurLockedRow(Trg)
        taKoreTurLocked.Update(tblKoreTurLocked)

        ' KoreTurID is read after Update, once the save has run for the new row.
        Return Trg.KoreTurID

    End Function

    ''' <summary>
    ''' Moves every passenger attached to master fare sourceKoreturID on dato onto fare
    ''' destKoreTurID. An undated passenger gets a locked copy for dato: an existing copy is reused,
    ''' otherwise one is built with copyPassenger. The copy's KoreTurIdent is set and saved at once.
    ''' A dated passenger is reassigned in the master table, which is saved in a single Update after
    ''' the loop. Returns True whenever it finishes.
    ''' </summary>
    Private Function LockAllPassengers(ByVal sourceKoreturID As Long, ByVal destKoreTurID As Long, ByVal dato As Date) As Boolean

        taPassagerMaster.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taPassagerLocked.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        ' Besides fare and date, the query takes the weekday (1 to 7, Sunday first under Weekday's
        ' default) and a week-parity value: the week number under the first-four-day rule, mod 2,
        ' plus 2. Week 14 gives 2 and week 15 gives 3.
        taPassagerMaster.FillByFare(tblPassagerMaster, sourceKoreturID, dato, _
                Weekday(dato), _
                (Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(dato, Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2)

        For Each Passager As dsLocking.PassagerMasterRow In tblPassagerMaster.Rows
            If Passager.IsDatoNull Then
                taPassagerLocked.Fill(tblPassagerLocked, Passager.PassagerID, dato)
                If tblPassagerLocked.Rows.Count > 0 Then
                    PassagerLocked = tblPassagerLocked.Rows.Item(0)
                Else
                    PassagerLocked = copyPassenger(Passager, dato)
                    tblPassagerLocked.AddPassagerLockedRow(PassagerLocked)
                End If
                ' Both a reused copy and a new copy end up on the destination fare, so a passenger
                ' already locked to another fare for this date is moved.
                PassagerLocked.KoreTurIdent = destKoreTurID
                taPassagerLocked.Update(tblPassagerLocked)
            Else
                Passager.KoreTurIdent = destKoreTurID

            End If
        Next
        taPassagerMaster.Update(tblPassagerMaster)
        Return True

    End Function

    ''' <summary>
    ''' Ensures that an undated master passenger has a locked copy for Dato and returns that copy's
    ''' PassagerID. A dated passenger's own ID is returned unchanged, and 0 is returned when no
    ''' master row is found. Unlike LockAllPassengers, a new copy made here keeps KoreTurIdent 0 and
    ''' is not tied to any fare.
    ''' </summary>
    Public Function LockPassenger(ByVal PassengerID As Long, ByVal Dato As Date) As Long

        taPassagerMaster.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taPassagerLocked.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        LockPassenger = 0

        taPassagerMaster.Fill(tblPassagerMaster, PassengerID)

        If tblPassagerMaster.Rows.Count > 0 Then

            passagerMaster = tblPassagerMaster.Rows.Item(0)

            If passagerMaster.IsDatoNull Then
                taPassagerLocked.Fill(tblPassagerLocked, PassengerID, Dato)
                If tblPassagerLocked.Rows.Count > 0 Then
                    PassagerLocked = tblPassagerLocked.Rows.Item(0)
                Else
                    PassagerLocked = copyPassenger(passagerMaster, Dato)
                    tblPassagerLocked.AddPassagerLockedRow(PassagerLocked)
                    taPassagerLocked.Update(tblPassagerLocked)
                End If
                LockPassenger = PassagerLocked.PassagerID
            Else
                LockPassenger = PassengerID
            End If

        End If

    End Function

    ''' <summary>
    ''' Returns the ID of the fare that stands for master fare KoreturIdent on Dato, then moves its
    ''' passengers onto that fare. An undated master gets a locked copy for the date: a stored copy
    ''' is reused, otherwise one is built by copyFare and saved. A dated master is its own locked
    ''' fare. If the master row is missing, the function returns 0 and does nothing else.
    ''' </summary>
    Public Function LockFare(ByVal KoreturIdent As Long, ByVal Dato As Date) As Long

        taKoreTurMaster.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKoreTurLocked.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        LockFare = 0

        taKoreTurMaster.Fill(tblKoreTurMaster, KoreturIdent)

        If tblKoreTurMaster.Rows.Count > 0 Then

            KoreturMaster = tblKoreTurMaster.Rows.Item(0)

            If KoreturMaster.IsDatoNull Then
                taKoreTurLocked.Fill(tblKoreTurLocked, KoreturIdent, Dato)
                If tblKoreTurLocked.Rows.Count > 0 Then
                    KoreTurLocked = tblKoreTurLocked.Rows.Item(0)
                    LockFare = KoreTurLocked.KoreTurID
                Else
                    KoreTurLocked = copyFare(KoreturMaster, Dato)
                    tblKoreTurLocked.AddKoreTurLockedRow(KoreTurLocked)
                    taKoreTurLocked.Update(tblKoreTurLocked)
                    LockFare = KoreTurLocked.KoreTurID
                End If
            Else
                LockFare = KoreturMaster.KoreTurID

            End If
            ' This runs on every path that found a master, so passengers are re-pointed even when
            ' the locked fare already existed; for a dated master, source and destination are the
            ' same ID.
            LockAllPassengers(KoreturMaster.KoreTurID, LockFare, Dato)
        End If

    End Function

    ''' <summary>
    ''' Locks a day's plan: every open fare is locked and recalculated, then every open passenger
    ''' gets a locked copy. Dates before today, or more than AutoLockDays ahead, are skipped unless
    ''' Force is set. The return value tells whether the work ran, and the status message is cleared
    ''' on both paths.
    ''' </summary>
    Public Function AutoLock(ByVal Dato As Date, Optional ByVal Force As Boolean = False) As Boolean
        TaxaPlan.setMeddelelse("Klargør køreplaner ....")
        Dage = DateDiff(DateInterval.Day, Today, Dato)
        ' Example with AutoLockDays 7: a date three days ahead gives Dage 3 and runs. Yesterday
        ' gives -1 and runs only with Force. Ten days ahead gives 10 and is skipped unless forced.
        If Not ((Dage < 0) OrElse (Dage > My.Settings.AutoLockDays)) OrElse Force Then

            taOpenFares.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taOpenFares.Fill(tblOpenFares, Weekday(Dato), (Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Dato, Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2, Dato)
            For Each OpenFare In tblOpenFares.Rows
                ' LockFare returns the locked fare's ID, so recalcFare updates the copy and not
                ' the master; a missing master row passes 0.
                recalcFare(LockFare(OpenFare.KoreTurID, Dato))
            Next

            taOpenPassengers.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taOpenPassengers.Fill(tblOpenPassengers, Weekday(Dato), (Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Dato, Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2, Dato)
            ' A passenger that already got a locked copy while its fare was locked above is found
            ' again by LockPassenger's lookup, so no second copy is made.
            For Each OpenPassenger In tblOpenPassengers.Rows
                LockPassenger(OpenPassenger.PassagerID, Dato)
            Next
            TaxaPlan.clearMeddelelse()
            Return True
        Else
            TaxaPlan.clearMeddelelse()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Passes the shift and fare IDs, in that order, to the adapter's Koretur2Vagt query and
    ''' returns its integer result unchanged.
    ''' </summary>
    Public Function Koretur2Vagt(ByVal Koretur As Long, ByVal Vagt As Long) As Integer

        taKoreTurLocked.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        i = taKoreTurLocked.Koretur2Vagt(Vagt, Koretur)
        Return i

    End Function

    ''' <summary>
    ''' Runs the adapter's Passager2Koretur query with the fare and passenger IDs, then recalculates
    ''' the target fare so its times and status match its new set of passengers. Only the target
    ''' fare is recalculated here.
    ''' </summary>
    Public Function Passenger2Fare(ByVal PassagerID As Long, ByVal KoreturID As Long) As Integer

        taKoreTurLocked.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        i = taKoreTurLocked.Passager2Koretur(KoreturID, PassagerID)

        recalcFare(KoreturID)
        Return i

    End Function

    ''' <summary>
    ''' Rebuilds a fare's departure, arrival and status from its passengers and saves the fare; a
    ''' fare with no passengers is deleted. A passenger counts toward the times if its Status is not
    ''' 1, or if every passenger has Status 1. The fare gets Status 1 exactly when all its
    ''' passengers do. Nothing happens if the fare row is not found.
    ''' </summary>
    Public Sub recalcFare(ByVal KoreturID As Long)

        TarecalcTur.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        tarecalcPass.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        TarecalcTur.Fill(recalcTur, KoreturID)

        If recalcTur.Rows.Count > 0 Then
            Tur = recalcTur.Rows.Item(0)
            tarecalcPass.Fill(recalcPass, KoreturID)

            If recalcPass.Rows.Count > 0 Then

                Dim SortedPaxIndex As New DataView(recalcPass)
                ' Only the count of this view is used: the number of passengers with Status 1,
                ' compared with the total to tell whether all passengers have that status.
                Dim BestiltPaxIndex As New DataView(recalcPass, "Status = 1", "Afgangsted", DataViewRowState.CurrentRows)


                SortedPaxIndex.Sort = "AfgangTid"

                ' 99:99 sorts after any real HH:MM time as a string, so the first eligible
                ' departure replaces it, and it is turned back into null below if nothing does.
                ' Times are compared as strings under Option Compare Text, so they must be
                ' zero-padded for string order to match clock order.
                Tur.AfgangTid = "99:99"
                Tur.SetAnkomstTidNull()

                ' The view is sorted ascending by departure, and the <= test keeps the earliest
                ' time; among equal times, the last one visited supplies AfgangSted. Example:
                ' eligible departures 08:15 and 07:50 give 07:50.
                For Each pass As DataRowView In SortedPaxIndex
                    ' Example: with three passengers, two of them at Status 1, the total of 3
                    ' differs from the Status 1 count of 2. Only the third passenger's times are
                    ' used, and the fare ends with Status 0.
                    If CInt(pass("Status")) <> 1 _
                        OrElse (CInt(pass("Status")) = 1 AndAlso SortedPaxIndex.Count = BestiltPaxIndex.Count) Then
                        If Not Tur.IsAfgangTidNull AndAlso Not IsDBNull(pass("AfgangTid")) AndAlso pass("AfgangTid").ToString <= Tur.AfgangTid Then
                            Tur.AfgangTid = pass("AfgangTid").ToString
                            Tur.AfgangSted = pass("AfgangSted").ToString
                        End If
                    End If
                Next

                If Tur.AfgangTid = "99:99" Then Tur.SetAfgangTidNull()

                Dim sortedIndex As New DataView(recalcPass)
                ' Sorted descending by arrival, so the first eligible passenger sets the latest
                ' arrival; a later passenger replaces it only on an equal time.
                sortedIndex.Sort = "AnkomstTid Desc"

                For Each pass As DataRowView In sortedIndex
                    If CInt(pass("Status")) <> 1 _
                        OrElse (CInt(pass("Status")) = 1 AndAlso SortedPaxIndex.Count = BestiltPaxIndex.Count) Then
                        If (Tur.IsAnkomstTidNull OrElse Not pass("AnkomstTid").ToString < Tur.AnkomstTid) Then
                            Tur.AnkomstTid = pass("AnkomstTid").ToString
                            Tur.AnkomstSted = pass("AnkomstSted").ToString
                        End If
                    End If
                Next

                If SortedPaxIndex.Count = BestiltPaxIndex.Count Then
                    Tur.status = 1
                Else
                    Tur.status = 0
                End If

                ' The three views are disposed only after the save, because the loops and the
                ' status test above still read their counts.
                TarecalcTur.Update(recalcTur)
                SortedPaxIndex.Dispose()
                sortedIndex.Dispose()
                BestiltPaxIndex.Dispose()
            Else
                ' With no passengers left, the fare row itself is marked deleted, and the Update
                ' removes it from the database.
                Tur.Delete()
                TarecalcTur.Update(recalcTur)
            End If
        End If
    End Sub

End Module
