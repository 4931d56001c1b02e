Option Strict Off
Option Explicit On

Namespace dsChaufforSetupTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _chaufforKorselTimeSatserTableAdapter As ChaufforKorselTimeSatserTableAdapter
        
        Private _chaufforTableAdapter As ChaufforTableAdapter
        
        Private _chKilometerSatserEditTableAdapter As chKilometerSatserEditTableAdapter
        
        Private _userTableAdapter As UserTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property ChaufforKorselTimeSatserTableAdapter() As ChaufforKorselTimeSatserTableAdapter
            Get
                Return Me._chaufforKorselTimeSatserTableAdapter
            End Get
            Set
                Me._chaufforKorselTimeSatserTableAdapter = value
            End Set
        End Property
        
        Public Property ChaufforTableAdapter() As ChaufforTableAdapter
            Get
                Return Me._chaufforTableAdapter
            End Get
            Set
                Me._chaufforTableAdapter = value
            End Set
        End Property
        
        Public Property chKilometerSatserEditTableAdapter() As chKilometerSatserEditTableAdapter
            Get
                Return Me._chKilometerSatserEditTableAdapter
            End Get
            Set
                Me._chKilometerSatserEditTableAdapter = value
            End Set
        End Property
        
        Public Property UserTableAdapter() As UserTableAdapter
            Get
                Return Me._userTableAdapter
            End Get
            Set
                Me._userTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._chaufforKorselTimeSatserTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._chaufforKorselTimeSatserTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chaufforKorselTimeSatserTableAdapter.Connection
                End If
                If ((Not (Me._chaufforTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._chaufforTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chaufforTableAdapter.Connection
                End If
                If ((Not (Me._chKilometerSatserEditTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._chKilometerSatserEditTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chKilometerSatserEditTableAdapter.Connection
                End If
                If ((Not (Me._userTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._userTableAdapter.Connection) Is Nothing)) Then
                    Return Me._userTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Private Function UpdateUpdatedRows(ByVal dataSet As dsChaufforSetup, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._chaufforKorselTimeSatserTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("ChaufforKorselTimeSatser").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chaufforKorselTimeSatserTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chaufforTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("Chauffor").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chaufforTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chKilometerSatserEditTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("chKilometerSatserEdit").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chKilometerSatserEditTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._userTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("User").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._userTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        Private Function UpdateInsertedRows(ByVal dataSet As dsChaufforSetup, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._chaufforKorselTimeSatserTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("ChaufforKorselTimeSatser").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chaufforKorselTimeSatserTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chaufforTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("Chauffor").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chaufforTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chKilometerSatserEditTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("chKilometerSatserEdit").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chKilometerSatserEditTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._userTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("User").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._userTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        Private Function UpdateDeletedRows(ByVal dataSet As dsChaufforSetup, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._userTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("User").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._userTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chKilometerSatserEditTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("chKilometerSatserEdit").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chKilometerSatserEditTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chaufforTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("Chauffor").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chaufforTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._chaufforKorselTimeSatserTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("ChaufforKorselTimeSatser").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._chaufforKorselTimeSatserTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        Public Overridable Function UpdateAll(ByVal dataSet As dsChaufforSetup) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                    = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                If (Not (Me._chaufforKorselTimeSatserTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chaufforKorselTimeSatserTableAdapter, Me._chaufforKorselTimeSatserTableAdapter.Connection)
                    Me._chaufforKorselTimeSatserTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chaufforKorselTimeSatserTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chaufforKorselTimeSatserTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chaufforKorselTimeSatserTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chaufforKorselTimeSatserTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chaufforTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chaufforTableAdapter, Me._chaufforTableAdapter.Connection)
                    Me._chaufforTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chaufforTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chaufforTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chaufforTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chaufforTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chKilometerSatserEditTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chKilometerSatserEditTableAdapter, Me._chKilometerSatserEditTableAdapter.Connection)
                    Me._chKilometerSatserEditTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chKilometerSatserEditTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chKilometerSatserEditTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chKilometerSatserEditTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chKilometerSatserEditTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._userTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._userTableAdapter, Me._userTableAdapter.Connection)
                    Me._userTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._userTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._userTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._userTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._userTableAdapter.Adapter)
                    End If
                End If
                Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allChangedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allChangedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In allChangedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._chaufforKorselTimeSatserTableAdapter) Is Nothing) Then
                    Me._chaufforKorselTimeSatserTableAdapter.Connection = CType(revertConnections(Me._chaufforKorselTimeSatserTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chaufforKorselTimeSatserTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chaufforTableAdapter) Is Nothing) Then
                    Me._chaufforTableAdapter.Connection = CType(revertConnections(Me._chaufforTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chaufforTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chKilometerSatserEditTableAdapter) Is Nothing) Then
                    Me._chKilometerSatserEditTableAdapter.Connection = CType(revertConnections(Me._chKilometerSatserEditTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chKilometerSatserEditTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._userTableAdapter) Is Nothing) Then
                    Me._userTableAdapter.Connection = CType(revertConnections(Me._userTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._userTableAdapter.Transaction = Nothing
                End If
                For Each adapter As Global.System.Data.Common.DataAdapter In adaptersWithAcceptChangesDuringUpdate
                    adapter.AcceptChangesDuringUpdate = true
                Next
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
