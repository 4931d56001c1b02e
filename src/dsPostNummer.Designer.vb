Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPostNummer"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPostNummer
    Inherits Global.System.Data.DataSet

    Private tablePostNr As PostNrDataTable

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
    Public ReadOnly Property PostNr() As PostNrDataTable
        Get
            Return Me.tablePostNr
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPostNummer = CType(MyBase.Clone,dsPostNummer)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePostNr = CType(MyBase.Tables("PostNr"),PostNrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostNr) Is Nothing) Then
                Me.tablePostNr.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsPostNummer"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPostNummer.xsd"
        Me.EnforceConstraints = true
        Me.tablePostNr = New PostNrDataTable()
        MyBase.Tables.Add(Me.tablePostNr)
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
    Partial Public Class PostNrDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostNrRow)

        Private columnPostNr As Global.System.Data.DataColumn

        Private columnByNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PostNr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostNr
            End Get
        End Property

        Public ReadOnly Property ByNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PostNrRow
            Get
                Return CType(Me.Rows(index),PostNrRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PostNrDataTable = CType(MyBase.Clone,PostNrDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostNrDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPostNr = MyBase.Columns("PostNr")
            Me.columnByNavn = MyBase.Columns("ByNavn")
        End Sub

        Private Sub InitClass()
            Me.columnPostNr = New Global.System.Data.DataColumn("PostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostNr)
            Me.columnByNavn = New Global.System.Data.DataColumn("ByNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostNr}, true))
            Me.columnPostNr.AllowDBNull = false
            Me.columnPostNr.Unique = true
            Me.columnPostNr.MaxLength = 4
            Me.columnByNavn.MaxLength = 255
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostNrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostNrRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PostNrRow
        Inherits Global.System.Data.DataRow

        Private tablePostNr As PostNrDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostNr = CType(Me.Table,PostNrDataTable)
        End Sub

        Public Property PostNr() As String
            Get
                Return CType(Me(Me.tablePostNr.PostNrColumn),String)
            End Get
            Set
                Me(Me.tablePostNr.PostNrColumn) = value
            End Set
        End Property

        Public Property ByNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostNr.ByNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ByNavn' in table 'PostNr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostNr.ByNavnColumn) = value
            End Set
        End Property

    End Class

End Class
