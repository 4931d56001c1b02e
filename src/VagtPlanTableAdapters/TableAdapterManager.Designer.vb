Option Strict Off
Option Explicit On

Namespace VagtPlanTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _chaufforTableAdapter As ChaufforTableAdapter
        
        Private _vogneTableAdapter As VogneTableAdapter
        
        Private _vagtPlanTableAdapter As VagtPlanTableAdapter
        
        Private _vagtTableAdapter As VagtTableAdapter
        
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
        
        Public Property ChaufforTableAdapter() As ChaufforTableAdapter
            Get
                Return Me._chaufforTableAdapter
            End Get
            Set
                Me._chaufforTableAdapter = value
            End Set
        End Property
        
        Public Property VogneTableAdapter() As VogneTableAdapter
            Get
                Return Me._vogneTableAdapter
            End Get
            Set
                Me._vogneTableAdapter = value
            End Set
        End Property
        
        Public Property VagtPlanTableAdapter() As VagtPlanTableAdapter
            Get
                Return Me._vagtPlanTableAdapter
            End Get
            Set
                Me._vagtPlanTableAdapter = value
            End Set
        End Property
        
        Public Property VagtTableAdapter() As VagtTableAdapter
            Get
                Return Me._vagtTableAdapter
            End Get
            Set
                Me._vagtTableAdapter = value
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
                If ((Not (Me._chaufforTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._chaufforTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chaufforTableAdapter.Connection
                End If
                If ((Not (Me._vogneTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._vogneTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vogneTableAdapter.Connection
                End If
                If ((Not (Me._vagtPlanTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._vagtPlanTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vagtPlanTableAdapter.Connection
                End If
                If ((Not (Me._vagtTableAdapter) Is Nothing)  _
                        AndAlso (Not (Me._vagtTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vagtTableAdapter.Connection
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
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
