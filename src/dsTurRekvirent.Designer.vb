Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsTurRekvirent"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsTurRekvirent
    Inherits Global.System.Data.DataSet

    Private tableKorePlan As KorePlanDataTable

    Private tableRekvirent As RekvirentDataTable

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
    Public ReadOnly Property KorePlan() As KorePlanDataTable
        Get
            Return Me.tableKorePlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rekvirent() As RekvirentDataTable
        Get
            Return Me.tableRekvirent
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsTurRekvirent = CType(MyBase.Clone,dsTurRekvirent)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKorePlan = CType(MyBase.Tables("KorePlan"),KorePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlan) Is Nothing) Then
                Me.tableKorePlan.InitVars
            End If
        End If
        Me.tableRekvirent = CType(MyBase.Tables("Rekvirent"),RekvirentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirent) Is Nothing) Then
                Me.tableRekvirent.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsTurRekvirent"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTurRekvirent.xsd"
        Me.EnforceConstraints = true
        Me.tableKorePlan = New KorePlanDataTable()
        MyBase.Tables.Add(Me.tableKorePlan)
        Me.tableRekvirent = New RekvirentDataTable()
        MyBase.Tables.Add(Me.tableRekvirent)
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

    Public Delegate Sub KorePlanRowChangeEventHandler(ByVal sender As Object, ByVal e As KorePlanRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KorePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Private columnFakturaSats As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KorePlan"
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

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public ReadOnly Property FakturaSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSats
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KorePlanRow
            Get
                Return CType(Me.Rows(index),KorePlanRow)
            End Get
        End Property

        Public Event KorePlanRowChanging As KorePlanRowChangeEventHandler

        Public Event KorePlanRowChanged As KorePlanRowChangeEventHandler

        Public Event KorePlanRowDeleting As KorePlanRowChangeEventHandler

        Public Event KorePlanRowDeleted As KorePlanRowChangeEventHandler

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KorePlanDataTable = CType(MyBase.Clone,KorePlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KorePlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KorePlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KorePlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Private columnPriskode As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Rekvirent"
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

        Public ReadOnly Property RekvirentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentID
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property PriskodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriskode
            End Get
        End Property

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentRow
            Get
                Return CType(Me.Rows(index),RekvirentRow)
            End Get
        End Property

        Public Function FindByRekvirentID(ByVal RekvirentID As Long) As RekvirentRow
            Return CType(Me.Rows.Find(New Object() {RekvirentID}),RekvirentRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvirentDataTable = CType(MyBase.Clone,RekvirentDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvirentDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRekvirentID = MyBase.Columns("RekvirentID")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnPriskode = MyBase.Columns("Priskode")
            Me.columnSatsType = MyBase.Columns("SatsType")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnPriskode = New Global.System.Data.DataColumn("Priskode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriskode)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
            Me.columnRekvirentNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvirentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvirentRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanRow
        Inherits Global.System.Data.DataRow

        Private tableKorePlan As KorePlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKorePlan = CType(Me.Table,KorePlanDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKorePlan.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlan.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.PrisKodeColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.FakturaSatsColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvirentRow
        Inherits Global.System.Data.DataRow

        Private tableRekvirent As RekvirentDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvirent = CType(Me.Table,RekvirentDataTable)
        End Sub

        Public Property RekvirentID() As Long
            Get
                Return CType(Me(Me.tableRekvirent.RekvirentIDColumn),Long)
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentIDColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property Priskode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.PriskodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priskode' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.PriskodeColumn) = value
            End Set
        End Property

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.SatsTypeColumn) = value
            End Set
        End Property

        Public Function IsPriskodeNull() As Boolean
            Return Me.IsNull(Me.tableRekvirent.PriskodeColumn)
        End Function

        Public Function IsSatsTypeNull() As Boolean
            Return Me.IsNull(Me.tableRekvirent.SatsTypeColumn)
        End Function

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KorePlanRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KorePlanRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KorePlanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
