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

    Private Function ShouldSerializeVagtTyper() As Boolean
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

    Public Delegate Sub VagtTyperRowChangeEventHandler(ByVal sender As Object, ByVal e As VagtTyperRowChangeEvent)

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

        Public ReadOnly Property VagtTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTypeID
            End Get
        End Property

        Public ReadOnly Property VagtTypeTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTypeTekst
            End Get
        End Property

        Public ReadOnly Property LonTimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLonTimer
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtTyperRow
            Get
                Return CType(Me.Rows(index),VagtTyperRow)
            End Get
        End Property

        Public Event VagtTyperRowChanging As VagtTyperRowChangeEventHandler

        Public Event VagtTyperRowChanged As VagtTyperRowChangeEventHandler

        Public Event VagtTyperRowDeleting As VagtTyperRowChangeEventHandler

        Public Event VagtTyperRowDeleted As VagtTyperRowChangeEventHandler

        Public Overloads Sub AddVagtTyperRow(ByVal row As VagtTyperRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVagtTyperRow(ByVal VagtTypeID As Integer, ByVal VagtTypeTekst As String, ByVal LonTimer As Decimal) As VagtTyperRow
            Dim rowVagtTyperRow As VagtTyperRow = CType(Me.NewRow,VagtTyperRow)
            Dim columnValuesArray() As Object = New Object() {VagtTypeID, VagtTypeTekst, LonTimer}
            rowVagtTyperRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVagtTyperRow)
            Return rowVagtTyperRow
        End Function

        Public Function FindByVagtTypeID(ByVal VagtTypeID As Integer) As VagtTyperRow
            Return CType(Me.Rows.Find(New Object() {VagtTypeID}),VagtTyperRow)
        End Function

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

        Public Function NewVagtTyperRow() As VagtTyperRow
            Return CType(Me.NewRow,VagtTyperRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtTyperRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtTyperRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VagtTyperRowChanged(Me, New VagtTyperRowChangeEvent(CType(e.Row,VagtTyperRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VagtTyperRowChanging(Me, New VagtTyperRowChangeEvent(CType(e.Row,VagtTyperRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VagtTyperRowDeleted(Me, New VagtTyperRowChangeEvent(CType(e.Row,VagtTyperRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VagtTyperRowDeleting(Me, New VagtTyperRowChangeEvent(CType(e.Row,VagtTyperRow), e.Action))
        End Sub

        Public Sub RemoveVagtTyperRow(ByVal row As VagtTyperRow)
            Me.Rows.Remove(row)
        End Sub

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

        Public Property VagtTypeID() As Integer
            Get
                Return CType(Me(Me.tableVagtTyper.VagtTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVagtTyper.VagtTypeIDColumn) = value
            End Set
        End Property

        Public Property VagtTypeTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagtTyper.VagtTypeTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTypeTekst' in table 'VagtTyper' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtTyper.VagtTypeTekstColumn) = value
            End Set
        End Property

        Public Property LonTimer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagtTyper.LonTimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LonTimer' in table 'VagtTyper' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtTyper.LonTimerColumn) = value
            End Set
        End Property

        Public Function IsVagtTypeTekstNull() As Boolean
            Return Me.IsNull(Me.tableVagtTyper.VagtTypeTekstColumn)
        End Function

        Public Sub SetVagtTypeTekstNull()
            Me(Me.tableVagtTyper.VagtTypeTekstColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLonTimerNull() As Boolean
            Return Me.IsNull(Me.tableVagtTyper.LonTimerColumn)
        End Function

        Public Sub SetLonTimerNull()
            Me(Me.tableVagtTyper.LonTimerColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class VagtTyperRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VagtTyperRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VagtTyperRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VagtTyperRow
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
