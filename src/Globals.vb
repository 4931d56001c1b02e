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

End Module
