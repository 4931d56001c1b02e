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
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
