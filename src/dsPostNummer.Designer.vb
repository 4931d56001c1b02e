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

    Private Function ShouldSerializePostNr() As Boolean
        Return false
    End Function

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

    Public Delegate Sub PostNrRowChangeEventHandler(ByVal sender As Object, ByVal e As PostNrRowChangeEvent)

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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PostNrRow
            Get
                Return CType(Me.Rows(index),PostNrRow)
            End Get
        End Property

        Public Event PostNrRowChanging As PostNrRowChangeEventHandler

        Public Event PostNrRowChanged As PostNrRowChangeEventHandler

        Public Event PostNrRowDeleting As PostNrRowChangeEventHandler

        Public Event PostNrRowDeleted As PostNrRowChangeEventHandler

        Public Overloads Sub AddPostNrRow(ByVal row As PostNrRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPostNrRow(ByVal PostNr As String, ByVal ByNavn As String) As PostNrRow
            Dim rowPostNrRow As PostNrRow = CType(Me.NewRow,PostNrRow)
            Dim columnValuesArray() As Object = New Object() {PostNr, ByNavn}
            rowPostNrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPostNrRow)
            Return rowPostNrRow
        End Function

        Public Function FindByPostNr(ByVal PostNr As String) As PostNrRow
            Return CType(Me.Rows.Find(New Object() {PostNr}),PostNrRow)
        End Function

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

        Public Function NewPostNrRow() As PostNrRow
            Return CType(Me.NewRow,PostNrRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostNrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostNrRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PostNrRowChanged(Me, New PostNrRowChangeEvent(CType(e.Row,PostNrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PostNrRowChanging(Me, New PostNrRowChangeEvent(CType(e.Row,PostNrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PostNrRowDeleted(Me, New PostNrRowChangeEvent(CType(e.Row,PostNrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PostNrRowDeleting(Me, New PostNrRowChangeEvent(CType(e.Row,PostNrRow), e.Action))
        End Sub

        Public Sub RemovePostNrRow(ByVal row As PostNrRow)
            Me.Rows.Remove(row)
        End Sub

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

        Public Function IsByNavnNull() As Boolean
            Return Me.IsNull(Me.tablePostNr.ByNavnColumn)
        End Function

        Public Sub SetByNavnNull()
            Me(Me.tablePostNr.ByNavnColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PostNrRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PostNrRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PostNrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PostNrRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
