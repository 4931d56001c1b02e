Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsUgeplanRediger"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsUgeplanRediger
    Inherits Global.System.Data.DataSet

    Private tableEditPassager As EditPassagerDataTable

    Private tableKorePlan As KorePlanDataTable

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

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsUgeplanRediger = CType(MyBase.Clone,dsUgeplanRediger)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEditPassager = CType(MyBase.Tables("EditPassager"),EditPassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEditPassager) Is Nothing) Then
                Me.tableEditPassager.InitVars
            End If
        End If
        Me.tableKorePlan = CType(MyBase.Tables("KorePlan"),KorePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlan) Is Nothing) Then
                Me.tableKorePlan.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsUgeplanRediger"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsUgeplanRediger.xsd"
        Me.EnforceConstraints = true
        Me.tableEditPassager = New EditPassagerDataTable()
        MyBase.Tables.Add(Me.tableEditPassager)
        Me.tableKorePlan = New KorePlanDataTable()
        MyBase.Tables.Add(Me.tableKorePlan)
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
    Partial Public Class EditPassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of EditPassagerRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnbagage As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "EditPassager"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
            End Get
        End Property

        Public ReadOnly Property KoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurIdent
            End Get
        End Property

        Public ReadOnly Property MasterPassagerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterPassagerIdent
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property AfgangTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangTid
            End Get
        End Property

        Public ReadOnly Property AnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstTid
            End Get
        End Property

        Public ReadOnly Property AfgangstedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangsted
            End Get
        End Property

        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
            End Get
        End Property

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property

        Public ReadOnly Property bagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbagage
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As EditPassagerRow
            Get
                Return CType(Me.Rows(index),EditPassagerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EditPassagerDataTable = CType(MyBase.Clone,EditPassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EditPassagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnbagage = MyBase.Columns("bagage")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnbagage = New Global.System.Data.DataColumn("bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbagage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKoreTurIdent.AllowDBNull = false
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnBemærkning.MaxLength = 256
            Me.columnbagage.MaxLength = 24
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EditPassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EditPassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KorePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EditPassagerRow
        Inherits Global.System.Data.DataRow

        Private tableEditPassager As EditPassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEditPassager = CType(Me.Table,EditPassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableEditPassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableEditPassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableEditPassager.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableEditPassager.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.KoreUgerColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.BemærkningColumn) = value
            End Set
        End Property

        Public Property bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableEditPassager.bagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bagage' in table 'EditPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEditPassager.bagageColumn) = value
            End Set
        End Property

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tableEditPassager.AfgangTidColumn)
        End Function

        Public Sub SetAfgangTidNull()
            Me(Me.tableEditPassager.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tableEditPassager.AnkomstTidColumn)
        End Function

        Public Sub SetAnkomstTidNull()
            Me(Me.tableEditPassager.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAfgangstedNull() As Boolean
            Return Me.IsNull(Me.tableEditPassager.AfgangstedColumn)
        End Function

        Public Sub SetAfgangstedNull()
            Me(Me.tableEditPassager.AfgangstedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tableEditPassager.AnkomstStedColumn)
        End Function

        Public Sub SetAnkomstStedNull()
            Me(Me.tableEditPassager.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBemærkningNull() As Boolean
            Return Me.IsNull(Me.tableEditPassager.BemærkningColumn)
        End Function

        Public Sub SetBemærkningNull()
            Me(Me.tableEditPassager.BemærkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsbagageNull() As Boolean
            Return Me.IsNull(Me.tableEditPassager.bagageColumn)
        End Function

        Public Sub SetbagageNull()
            Me(Me.tableEditPassager.bagageColumn) = Global.System.Convert.DBNull
        End Sub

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

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.DatoColumn) = value
            End Set
        End Property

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
