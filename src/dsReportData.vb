Partial Class dsReportData

    ' TurBelob of the km and hourly vouchers is computed from the trip's units and the rate.
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub

    Private Sub InitExpressions()
        Me.KmPrisBilagView.TurBelobColumn.Expression = "chDistance * SatsBelob"
        Me.TimePrisBilagView.TurBelobColumn.Expression = "BeregnetTid * SatsBelob"
    End Sub

    Partial Class KmPrisBilagViewDataTable

        Private Sub InitExpressions()
            Me.TurBelobColumn.Expression = "chDistance * SatsBelob"
        End Sub

    End Class

End Class
