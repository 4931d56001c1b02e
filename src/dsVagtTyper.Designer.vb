Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsVagtTyper"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsVagtTyper
    Inherits Global.System.Data.DataSet

    Private tableVagtTyper As VagtTyperDataTable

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
    Public ReadOnly Property VagtTyper() As VagtTyperDataTable
        Get
            Return Me.tableVagtTyper
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsVagtTyper = CType(MyBase.Clone,dsVagtTyper)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVagtTyper = CType(MyBase.Tables("VagtTyper"),VagtTyperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagtTyper) Is Nothing) Then
                Me.tableVagtTyper.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsVagtTyper"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsVagtTyper.xsd"
        Me.EnforceConstraints = true
        Me.tableVagtTyper = New VagtTyperDataTable()
        MyBase.Tables.Add(Me.tableVagtTyper)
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
    Partial Public Class VagtTyperDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtTyperRow)

        Private columnVagtTypeID As Global.System.Data.DataColumn

        Private columnVagtTypeTekst As Global.System.Data.DataColumn

        Private columnLonTimer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VagtTyper"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtTyperRow
            Get
                Return CType(Me.Rows(index),VagtTyperRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagtTyperDataTable = CType(MyBase.Clone,VagtTyperDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagtTyperDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtTypeID = MyBase.Columns("VagtTypeID")
            Me.columnVagtTypeTekst = MyBase.Columns("VagtTypeTekst")
            Me.columnLonTimer = MyBase.Columns("LonTimer")
        End Sub

        Private Sub InitClass()
            Me.columnVagtTypeID = New Global.System.Data.DataColumn("VagtTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTypeID)
            Me.columnVagtTypeTekst = New Global.System.Data.DataColumn("VagtTypeTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTypeTekst)
            Me.columnLonTimer = New Global.System.Data.DataColumn("LonTimer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLonTimer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtTypeID}, true))
            Me.columnVagtTypeID.AllowDBNull = false
            Me.columnVagtTypeID.Unique = true
            Me.columnVagtTypeTekst.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtTyperRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtTyperRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagtTyperRow
        Inherits Global.System.Data.DataRow

        Private tableVagtTyper As VagtTyperDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagtTyper = CType(Me.Table,VagtTyperDataTable)
        End Sub

    End Class

End Class
