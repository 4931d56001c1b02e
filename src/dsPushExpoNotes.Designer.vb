Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPushExpoNotes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPushExpoNotes
    Inherits Global.System.Data.DataSet

    Private tableTelefonID As TelefonIDDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TelefonID() As TelefonIDDataTable
        Get
            Return Me.tableTelefonID
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPushExpoNotes = CType(MyBase.Clone,dsPushExpoNotes)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTelefonID = CType(MyBase.Tables("TelefonID"),TelefonIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelefonID) Is Nothing) Then
                Me.tableTelefonID.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsPushExpoNotes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPushExpoNotes.xsd"
        Me.EnforceConstraints = true
        Me.tableTelefonID = New TelefonIDDataTable()
        MyBase.Tables.Add(Me.tableTelefonID)
    End Sub

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TelefonIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TelefonIDRow)

        Private columnTelefonID As Global.System.Data.DataColumn

        Private columnKorePlan As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TelefonID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property TelefonIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonID
            End Get
        End Property

        Public ReadOnly Property KorePlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorePlan
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TelefonIDRow
            Get
                Return CType(Me.Rows(index),TelefonIDRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TelefonIDDataTable = CType(MyBase.Clone,TelefonIDDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TelefonIDDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTelefonID = MyBase.Columns("TelefonID")
            Me.columnKorePlan = MyBase.Columns("KorePlan")
        End Sub

        Private Sub InitClass()
            Me.columnTelefonID = New Global.System.Data.DataColumn("TelefonID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonID)
            Me.columnKorePlan = New Global.System.Data.DataColumn("KorePlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorePlan)
            Me.columnTelefonID.MaxLength = 100
            Me.columnKorePlan.MaxLength = 200
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TelefonIDRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TelefonIDRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TelefonIDRow
        Inherits Global.System.Data.DataRow

        Private tableTelefonID As TelefonIDDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTelefonID = CType(Me.Table,TelefonIDDataTable)
        End Sub

        Public Property TelefonID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelefonID.TelefonIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonID' in table 'TelefonID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelefonID.TelefonIDColumn) = value
            End Set
        End Property

        Public Property KorePlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelefonID.KorePlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorePlan' in table 'TelefonID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelefonID.KorePlanColumn) = value
            End Set
        End Property

        Public Function IsTelefonIDNull() As Boolean
            Return Me.IsNull(Me.tableTelefonID.TelefonIDColumn)
        End Function

        Public Function IsKorePlanNull() As Boolean
            Return Me.IsNull(Me.tableTelefonID.KorePlanColumn)
        End Function

    End Class

End Class
