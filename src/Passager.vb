Option Compare Text

''' <summary>
''' Status changes, reset and copy of one passenger for one day. The status calls take the ID of
''' the dated (locked) passenger, as Locking.LockPassenger returns it, and change only that day's row.
''' </summary>
Module Passager

    Dim taPassager As New PlannerPassagererTableAdapters.KorePlanPassagerTableAdapter

    Private Sub setStatus(ByVal PassagerID As Long, ByVal Dato As Date, ByVal Status As Globals.enumKorselStatus)
        taPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taPassager.setStatus(Status, PassagerID, Dato)
    End Sub

    Public Sub koertPassager(ByVal PassagerID As Long, ByVal Dato As Date)
        setStatus(PassagerID, Dato, Globals.enumKorselStatus.Koeres)
    End Sub

    Public Sub aflysPassager(ByVal PassagerID As Long, ByVal Dato As Date)
        setStatus(PassagerID, Dato, Globals.enumKorselStatus.Aflyst)
    End Sub

    Public Sub udeblivPassager(ByVal PassagerID As Long, ByVal Dato As Date)
        setStatus(PassagerID, Dato, Globals.enumKorselStatus.Udeblevet)
    End Sub

    Public Sub forgaevesPassager(ByVal PassagerID As Long, ByVal Dato As Date)
        setStatus(PassagerID, Dato, Globals.enumKorselStatus.Forgaeves)
    End Sub

    ''' <summary>
    ''' Deletes the dated row: a locked copy, so that its master row plans the day again, or a
    ''' passenger made for this day only. The trip it sat on (0 for none) is then recalculated.
    ''' </summary>
    Public Sub resetPassager(ByVal PassagerID As Long, ByVal Dato As Date, ByVal KoreturID As Long)
        taPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taPassager.sletPassager(PassagerID, Dato)
        If KoreturID > 0 Then Locking.recalcFare(KoreturID)
    End Sub

    ''' <summary>
    ''' Fills Trg (a new row of the same table) with the values of source for the date Dato. A master
    ''' row (no Dato) becomes the master of the copy; a null status becomes 0, as in Locking.
    ''' </summary>
    Public Sub copyPassager(ByVal source As PlannerPassagerer.KorePlanPassagerRow, ByVal Trg As PlannerPassagerer.KorePlanPassagerRow, ByVal Dato As Date)
        For Each col As DataColumn In source.Table.Columns
            If Not col.AutoIncrement Then Trg(col.ColumnName) = source(col)
        Next
        If source.IsDatoNull Then Trg.MasterPassagerIdent = source.PassagerID
        Trg.Dato = Dato
        If Trg.IsStatusNull Then Trg.Status = Globals.enumKorselStatus.Koeres
    End Sub

End Module
