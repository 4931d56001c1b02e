Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsKoreUgerTekst"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsKoreUgerTekst
    Inherits Global.System.Data.DataSet

    Private tableKoreUgerTekst As KoreUgerTekstDataTable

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
    Public ReadOnly Property KoreUgerTekst() As KoreUgerTekstDataTable
        Get
            Return Me.tableKoreUgerTekst
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKoreUgerTekst = CType(MyBase.Clone,dsKoreUgerTekst)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKoreUgerTekst = CType(MyBase.Tables("KoreUgerTekst"),KoreUgerTekstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKoreUgerTekst) Is Nothing) Then
                Me.tableKoreUgerTekst.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKoreUgerTekst"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKoreUgerTekst.xsd"
        Me.EnforceConstraints = true
        Me.tableKoreUgerTekst = New KoreUgerTekstDataTable()
        MyBase.Tables.Add(Me.tableKoreUgerTekst)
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
    Partial Public Class KoreUgerTekstDataTable
        Inherits Global.System.Data.TypedTableBase(Of KoreUgerTekstRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnTekst As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KoreUgerTekst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As KoreUgerTekstRow
            Get
                Return CType(Me.Rows(index),KoreUgerTekstRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KoreUgerTekstDataTable = CType(MyBase.Clone,KoreUgerTekstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KoreUgerTekstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTekst = MyBase.Columns("Tekst")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTekst = New Global.System.Data.DataColumn("Tekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnTekst.MaxLength = 20
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KoreUgerTekstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KoreUgerTekstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KoreUgerTekstRow
        Inherits Global.System.Data.DataRow

        Private tableKoreUgerTekst As KoreUgerTekstDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoreUgerTekst = CType(Me.Table,KoreUgerTekstDataTable)
        End Sub

    End Class

End Class
