Module Dato

    ''' <summary>
    ''' The firm's holiday plan, read after login and again after the settings window saves it.
    ''' </summary>
    Public FeriePlan As New dsFeriePlan.FeriePlanDataTable

    Public Sub readFeriePlan()
        Dim taFeriePlan As New dsFeriePlanTableAdapters.FeriePlanTableAdapter
        taFeriePlan.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taFeriePlan.Fill(FeriePlan)
        taFeriePlan.Dispose()
    End Sub

End Module
