Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PlannerPassagerer"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PlannerPassagerer
    Inherits Global.System.Data.DataSet

    Private tableKorePlanPassager As KorePlanPassagerDataTable

    Private tableKunder As KunderDataTable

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
    Public ReadOnly Property KorePlanPassager() As KorePlanPassagerDataTable
        Get
            Return Me.tableKorePlanPassager
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunder() As KunderDataTable
        Get
            Return Me.tableKunder
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PlannerPassagerer = CType(MyBase.Clone,PlannerPassagerer)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKorePlanPassager = CType(MyBase.Tables("KorePlanPassager"),KorePlanPassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlanPassager) Is Nothing) Then
                Me.tableKorePlanPassager.InitVars
            End If
        End If
        Me.tableKunder = CType(MyBase.Tables("Kunder"),KunderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunder) Is Nothing) Then
                Me.tableKunder.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "PlannerPassagerer"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PlannerPassagerer.xsd"
        Me.EnforceConstraints = true
        Me.tableKorePlanPassager = New KorePlanPassagerDataTable()
        MyBase.Tables.Add(Me.tableKorePlanPassager)
        Me.tableKunder = New KunderDataTable()
        MyBase.Tables.Add(Me.tableKunder)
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

    Public Delegate Sub KorePlanPassagerRowChangeEventHandler(ByVal sender As Object, ByVal e As KorePlanPassagerRowChangeEvent)

    Public Delegate Sub KunderRowChangeEventHandler(ByVal sender As Object, ByVal e As KunderRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KorePlanPassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanPassagerRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnAutoDato As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnKundeIdent As Global.System.Data.DataColumn

        Private columnAntalPassagerer As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnDistance As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnGruppe As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnKundeNummer As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KorePlanPassager"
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

        Public ReadOnly Property KorselIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorselIdent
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

        Public ReadOnly Property AutoDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDato
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property KundeIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeIdent
            End Get
        End Property

        Public ReadOnly Property AntalPassagererColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntalPassagerer
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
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

        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property GruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppe
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property KundeNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNummer
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KorePlanPassagerRow
            Get
                Return CType(Me.Rows(index),KorePlanPassagerRow)
            End Get
        End Property

        Public Event KorePlanPassagerRowChanging As KorePlanPassagerRowChangeEventHandler

        Public Event KorePlanPassagerRowChanged As KorePlanPassagerRowChangeEventHandler

        Public Event KorePlanPassagerRowDeleting As KorePlanPassagerRowChangeEventHandler

        Public Event KorePlanPassagerRowDeleted As KorePlanPassagerRowChangeEventHandler

        Public Overloads Sub AddKorePlanPassagerRow(ByVal row As KorePlanPassagerRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KorePlanPassagerDataTable = CType(MyBase.Clone,KorePlanPassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KorePlanPassagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnAutoDato = MyBase.Columns("AutoDato")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnGruppe = MyBase.Columns("Gruppe")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnKundeNummer = MyBase.Columns("KundeNummer")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnKorselIdent = New Global.System.Data.DataColumn("KorselIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselIdent)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnAutoDato = New Global.System.Data.DataColumn("AutoDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDato)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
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
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnGruppe = New Global.System.Data.DataColumn("Gruppe", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppe)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnKundeNummer = New Global.System.Data.DataColumn("KundeNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNummer)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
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
            Me.columnBagage.MaxLength = 24
            Me.columnKundeNummer.MaxLength = 6
            Me.columnKundeNavn.MaxLength = 50
        End Sub

        Public Function NewKorePlanPassagerRow() As KorePlanPassagerRow
            Return CType(Me.NewRow,KorePlanPassagerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KorePlanPassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KorePlanPassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KunderDataTable
        Inherits Global.System.Data.TypedTableBase(Of KunderRow)

        Private columnKundeID As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnAfhAdresse As Global.System.Data.DataColumn

        Private columnAflAdresse As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Kunder"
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

        Public ReadOnly Property KundeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeID
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public ReadOnly Property AfhAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfhAdresse
            End Get
        End Property

        Public ReadOnly Property AflAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflAdresse
            End Get
        End Property

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KunderRow
            Get
                Return CType(Me.Rows(index),KunderRow)
            End Get
        End Property

        Public Event KunderRowChanging As KunderRowChangeEventHandler

        Public Event KunderRowChanged As KunderRowChangeEventHandler

        Public Event KunderRowDeleting As KunderRowChangeEventHandler

        Public Event KunderRowDeleted As KunderRowChangeEventHandler

        Public Function FindByKundeID(ByVal KundeID As Long) As KunderRow
            Return CType(Me.Rows.Find(New Object() {KundeID}),KunderRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KunderDataTable = CType(MyBase.Clone,KunderDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KunderDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKundeID = MyBase.Columns("KundeID")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnAfhAdresse = MyBase.Columns("AfhAdresse")
            Me.columnAflAdresse = MyBase.Columns("AflAdresse")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
        End Sub

        Private Sub InitClass()
            Me.columnKundeID = New Global.System.Data.DataColumn("KundeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeID)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnAfhAdresse = New Global.System.Data.DataColumn("AfhAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfhAdresse)
            Me.columnAflAdresse = New Global.System.Data.DataColumn("AflAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflAdresse)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundeID}, true))
            Me.columnKundeID.AutoIncrement = true
            Me.columnKundeID.AutoIncrementSeed = -1
            Me.columnKundeID.AutoIncrementStep = -1
            Me.columnKundeID.AllowDBNull = false
            Me.columnKundeID.ReadOnly = true
            Me.columnKundeID.Unique = true
            Me.columnKundeNavn.MaxLength = 50
            Me.columnAfhAdresse.MaxLength = 100
            Me.columnAflAdresse.MaxLength = 100
            Me.columnBemarkning.MaxLength = 256
            Me.columnBagage.MaxLength = 24
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KunderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KunderRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanPassagerRow
        Inherits Global.System.Data.DataRow

        Private tableKorePlanPassager As KorePlanPassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKorePlanPassager = CType(Me.Table,KorePlanPassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableKorePlanPassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlanPassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableKorePlanPassager.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlanPassager.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KoreUgerColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KundeNavnColumn) = value
            End Set
        End Property

        Public Function IsKorselIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.KorselIdentColumn)
        End Function

        Public Sub SetMasterPassagerIdentNull()
            Me(Me.tableKorePlanPassager.MasterPassagerIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDatoNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.DatoColumn)
        End Function

        Public Sub SetAutoDatoNull()
            Me(Me.tableKorePlanPassager.AutoDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.RekvirentIdentColumn)
        End Function

        Public Function IsKundeIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.KundeIdentColumn)
        End Function

        Public Sub SetAntalPassagererNull()
            Me(Me.tableKorePlanPassager.AntalPassagererColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.StatusColumn)
        End Function

        Public Sub SetAfgangTidNull()
            Me(Me.tableKorePlanPassager.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstTidNull()
            Me(Me.tableKorePlanPassager.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAfgangstedNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.AfgangstedColumn)
        End Function

        Public Sub SetAfgangstedNull()
            Me(Me.tableKorePlanPassager.AfgangstedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.AnkomstStedColumn)
        End Function

        Public Sub SetAnkomstStedNull()
            Me(Me.tableKorePlanPassager.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBemærkningNull()
            Me(Me.tableKorePlanPassager.BemærkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBagageNull()
            Me(Me.tableKorePlanPassager.BagageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKundeNummerNull()
            Me(Me.tableKorePlanPassager.KundeNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKundeNavnNull()
            Me(Me.tableKorePlanPassager.KundeNavnColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KunderRow
        Inherits Global.System.Data.DataRow

        Private tableKunder As KunderDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKunder = CType(Me.Table,KunderDataTable)
        End Sub

        Public Property KundeID() As Long
            Get
                Return CType(Me(Me.tableKunder.KundeIDColumn),Long)
            End Get
            Set
                Me(Me.tableKunder.KundeIDColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeNavnColumn) = value
            End Set
        End Property

        Public Property AfhAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.AfhAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfhAdresse' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.AfhAdresseColumn) = value
            End Set
        End Property

        Public Property AflAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.AflAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AflAdresse' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.AflAdresseColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.BemarkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.BagageColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Function IsAfhAdresseNull() As Boolean
            Return Me.IsNull(Me.tableKunder.AfhAdresseColumn)
        End Function

        Public Function IsAflAdresseNull() As Boolean
            Return Me.IsNull(Me.tableKunder.AflAdresseColumn)
        End Function

        Public Function IsBemarkningNull() As Boolean
            Return Me.IsNull(Me.tableKunder.BemarkningColumn)
        End Function

        Public Function IsBagageNull() As Boolean
            Return Me.IsNull(Me.tableKunder.BagageColumn)
        End Function

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKunder.RekvirentIdentColumn)
        End Function

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KorePlanPassagerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KorePlanPassagerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KorePlanPassagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KunderRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KunderRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KunderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
