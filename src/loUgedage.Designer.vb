Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("loUgedage"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class loUgedage
    Inherits Global.System.Data.DataSet

    Private tableUgedag As UgedagDataTable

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
    Public ReadOnly Property Ugedag() As UgedagDataTable
        Get
            Return Me.tableUgedag
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As loUgedage = CType(MyBase.Clone,loUgedage)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableUgedag = CType(MyBase.Tables("Ugedag"),UgedagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUgedag) Is Nothing) Then
                Me.tableUgedag.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "loUgedage"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/loUgedage.xsd"
        Me.EnforceConstraints = true
        Me.tableUgedag = New UgedagDataTable()
        MyBase.Tables.Add(Me.tableUgedag)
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
    Partial Public Class UgedagDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgedagRow)

        Private columnUgedagID As Global.System.Data.DataColumn

        Private columnUgedag As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Ugedag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UgedagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgedag
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UgedagRow
            Get
                Return CType(Me.Rows(index),UgedagRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UgedagDataTable = CType(MyBase.Clone,UgedagDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgedagDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUgedagID = MyBase.Columns("UgedagID")
            Me.columnUgedag = MyBase.Columns("Ugedag")
        End Sub

        Private Sub InitClass()
            Me.columnUgedagID = New Global.System.Data.DataColumn("UgedagID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedagID)
            Me.columnUgedag = New Global.System.Data.DataColumn("Ugedag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUgedagID}, true))
            Me.columnUgedagID.AllowDBNull = false
            Me.columnUgedagID.Unique = true
            Me.columnUgedag.MaxLength = 10
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgedagRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgedagRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UgedagRow
        Inherits Global.System.Data.DataRow

        Private tableUgedag As UgedagDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUgedag = CType(Me.Table,UgedagDataTable)
        End Sub

        Public Property Ugedag() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgedag.UgedagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugedag' in table 'Ugedag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgedag.UgedagColumn) = value
            End Set
        End Property

    End Class

End Class
