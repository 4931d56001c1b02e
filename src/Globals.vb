''' <summary>
''' Status codes of a passenger (KorePlanPassager.Status) and of a trip (KorePlan.Status). A trip
''' gets Aflyst when every passenger on it is cancelled (Locking.recalcFare), otherwise Koeres.
''' </summary>
Module Globals

    Public Enum enumKorselStatus
        Koeres = 0
        Aflyst = 1
        Udeblevet = 2
        Forgaeves = 3
    End Enum

    ''' <summary>
    ''' Hooks the mends below for the new-row line of a grid bound to bs, for Mono's grid: the BindingSource's ListChanged, the grid's RowLeave,
    ''' Leave and RowEnter.
    ''' </summary>
    Public Sub NyLinjeUnderMono(grid As DataGridView, bs As BindingSource)
        AddHandler bs.ListChanged, Sub(s, e) NyLinjeTilbage(grid, bs, e)
        AddHandler grid.RowLeave, Sub(s, e) NyRaekkeForladt(grid, bs)
        AddHandler grid.Leave, Sub(s, e) NyRaekkeForladt(grid, bs)
        AddHandler grid.RowEnter, Sub(s, e) NyRaekkeFortrudt(grid, bs, e)
    End Sub

    ''' <summary>
    ''' Under Mono the grid (its DataGridView has a new_row_editing field) drops its new-row line while it adds a row typed there, and
    ''' then takes the added row for that line: the first Tab cancels the row, or a second add starts that commits it still blank. Called from the
    ''' BindingSource's ListChanged: when an added row has no new-row line below it, it is made a plain row and the line comes back.
    ''' </summary>
    Public Sub NyLinjeTilbage(grid As DataGridView, bs As BindingSource, e As System.ComponentModel.ListChangedEventArgs)
        Dim nyLinje = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If nyLinje IsNot Nothing AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso grid.Rows.Count = bs.Count Then
            nyLinje.SetValue(grid, False)
            grid.AllowUserToAddRows = False
            grid.AllowUserToAddRows = True
        End If
    End Sub

    ''' <summary>
    ''' Mono's grid neither commits nor drops a row added from its new-row line when the cursor or the focus leaves it: going to the new-row line
    ''' it cancels the row, going to another row the BindingSource commits it and Mono's DataView reports that as a second ItemAdded (a row too
    ''' many in the grid), and a row left with nothing typed is committed blank (NoNullAllowed). Called from the grid's RowLeave and Leave, after
    ''' the cell's value is in the row (Mono raises RowLeave on every change of cell, and for other rows while it adds one): the pending added row
    ''' is committed with its list events held back; with nothing typed, or when the table refuses it, the CurrencyManager is kept from committing
    ''' it, and NyRaekkeFortrudt drops it once another row is entered.
    ''' </summary>
    Public Sub NyRaekkeForladt(grid As DataGridView, bs As BindingSource)
        If grid.CurrentCellAddress.Y <> bs.Position Then Return
        Dim raekke = TryCast(bs.Current, DataRowView)
        If raekke Is Nothing OrElse Not raekke.IsNew Then Return
        Dim holdTilbage = Not grid.IsCurrentCellDirty AndAlso raekke.Row.ItemArray.All(Function(v) IsDBNull(v))
        If Not holdTilbage Then
            bs.RaiseListChangedEvents = False
            Try
                bs.EndEdit()
            Catch ex As Exception When TypeOf ex Is DataException OrElse TypeOf ex Is ArgumentException
                ' The table's own message, as .NET's grid shows it; within the row the cursor goes on and the row can be corrected.
                MessageBox.Show(ex.Message)
                holdTilbage = True
            End Try
            bs.RaiseListChangedEvents = True
        End If
        If holdTilbage Then
            GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(bs.CurrencyManager, -1)
        End If
    End Sub

    ''' <summary>
    ''' Called from the grid's RowEnter: an added row left with nothing typed (see NyRaekkeForladt) is dropped, as .NET's grid does, when another
    ''' row is entered. The grid's current cell is cleared meanwhile, or Mono's grid would move onto the new-row line while it removes the row and
    ''' start another add there.
    ''' </summary>
    Public Sub NyRaekkeFortrudt(grid As DataGridView, bs As BindingSource, e As DataGridViewCellEventArgs)
        Dim sidste = bs.Count - 1
        Dim raekke = If(sidste < 0, Nothing, TryCast(bs(sidste), DataRowView))
        If raekke Is Nothing OrElse Not raekke.IsNew OrElse e.RowIndex = sidste Then Return
        Dim celle = GetType(DataGridView).GetField("currentCell", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim maal = grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        celle?.SetValue(grid, Nothing)
        raekke.CancelEdit()
        celle?.SetValue(grid, maal)
    End Sub

End Module
