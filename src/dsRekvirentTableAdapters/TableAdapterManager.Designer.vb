Option Strict Off
Option Explicit On

Namespace dsRekvirentTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _rekvirentEditTableAdapter As RekvirentEditTableAdapter
        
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
        
        Public Property RekvirentEditTableAdapter() As RekvirentEditTableAdapter
            Get
                Return Me._rekvirentEditTableAdapter
            End Get
            Set
                Me._rekvirentEditTableAdapter = value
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
                If ((Not (Me._rekvirentEditTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._rekvirentEditTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rekvirentEditTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Private Function UpdateUpdatedRows(ByVal dataSet As dsRekvirent, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._rekvirentEditTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("RekvirentEdit").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._rekvirentEditTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        Private Function UpdateInsertedRows(ByVal dataSet As dsRekvirent, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._rekvirentEditTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("RekvirentEdit").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._rekvirentEditTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        Private Function UpdateDeletedRows(ByVal dataSet As dsRekvirent, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._rekvirentEditTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Tables("RekvirentEdit").Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                        AndAlso (0 < rows.Length)) Then
                    result = (result + Me._rekvirentEditTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        Public Overridable Function UpdateAll(ByVal dataSet As dsRekvirent) As Integer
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
                If (Not (Me._rekvirentEditTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rekvirentEditTableAdapter, Me._rekvirentEditTableAdapter.Connection)
                    Me._rekvirentEditTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._rekvirentEditTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._rekvirentEditTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rekvirentEditTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rekvirentEditTableAdapter.Adapter)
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
                If (Not (Me._rekvirentEditTableAdapter) Is Nothing) Then
                    Me._rekvirentEditTableAdapter.Connection = CType(revertConnections(Me._rekvirentEditTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._rekvirentEditTableAdapter.Transaction = Nothing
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
