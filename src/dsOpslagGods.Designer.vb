Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOpslagGods"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsOpslagGods
    Inherits Global.System.Data.DataSet

    Private tableGods As GodsDataTable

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
    Public ReadOnly Property Gods() As GodsDataTable
        Get
            Return Me.tableGods
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsOpslagGods = CType(MyBase.Clone,dsOpslagGods)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGods = CType(MyBase.Tables("Gods"),GodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGods) Is Nothing) Then
                Me.tableGods.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsOpslagGods"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOpslagGods.xsd"
        Me.EnforceConstraints = true
        Me.tableGods = New GodsDataTable()
        MyBase.Tables.Add(Me.tableGods)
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
    Partial Public Class GodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of GodsRow)

        Private columnGodsID As Global.System.Data.DataColumn

        Private columnGodsNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Gods"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As GodsRow
            Get
                Return CType(Me.Rows(index),GodsRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GodsDataTable = CType(MyBase.Clone,GodsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GodsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnGodsID = MyBase.Columns("GodsID")
            Me.columnGodsNavn = MyBase.Columns("GodsNavn")
        End Sub

        Private Sub InitClass()
            Me.columnGodsID = New Global.System.Data.DataColumn("GodsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodsID)
            Me.columnGodsNavn = New Global.System.Data.DataColumn("GodsNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodsNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGodsID}, true))
            Me.columnGodsID.AutoIncrement = true
            Me.columnGodsID.AutoIncrementSeed = -1
            Me.columnGodsID.AutoIncrementStep = -1
            Me.columnGodsID.AllowDBNull = false
            Me.columnGodsID.ReadOnly = true
            Me.columnGodsID.Unique = true
            Me.columnGodsNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GodsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GodsRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GodsRow
        Inherits Global.System.Data.DataRow

        Private tableGods As GodsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGods = CType(Me.Table,GodsDataTable)
        End Sub

    End Class

End Class
