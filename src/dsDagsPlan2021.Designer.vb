Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDagsPlan2021"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDagsPlan2021
    Inherits Global.System.Data.DataSet

    Private tableDagsPlanKoreTure As DagsPlanKoreTureDataTable

    Private tableDagsPlanPassagerer As DagsPlanPassagererDataTable

    Private tableDagsplanVagter As DagsplanVagterDataTable

    Private tableKunder As KunderDataTable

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
    Public ReadOnly Property Kunder() As KunderDataTable
        Get
            Return Me.tableKunder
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
        Dim cln As dsDagsPlan2021 = CType(MyBase.Clone,dsDagsPlan2021)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDagsPlanKoreTure = CType(MyBase.Tables("DagsPlanKoreTure"),DagsPlanKoreTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDagsPlanKoreTure) Is Nothing) Then
                Me.tableDagsPlanKoreTure.InitVars
            End If
        End If
        Me.tableDagsPlanPassagerer = CType(MyBase.Tables("DagsPlanPassagerer"),DagsPlanPassagererDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDagsPlanPassagerer) Is Nothing) Then
                Me.tableDagsPlanPassagerer.InitVars
            End If
        End If
        Me.tableDagsplanVagter = CType(MyBase.Tables("DagsplanVagter"),DagsplanVagterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDagsplanVagter) Is Nothing) Then
                Me.tableDagsplanVagter.InitVars
            End If
        End If
        Me.tableKunder = CType(MyBase.Tables("Kunder"),KunderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunder) Is Nothing) Then
                Me.tableKunder.InitVars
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
        Me.DataSetName = "dsDagsPlan2021"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDagsPlan2021.xsd"
        Me.EnforceConstraints = true
        Me.tableDagsPlanKoreTure = New DagsPlanKoreTureDataTable()
        MyBase.Tables.Add(Me.tableDagsPlanKoreTure)
        Me.tableDagsPlanPassagerer = New DagsPlanPassagererDataTable()
        MyBase.Tables.Add(Me.tableDagsPlanPassagerer)
        Me.tableDagsplanVagter = New DagsplanVagterDataTable()
        MyBase.Tables.Add(Me.tableDagsplanVagter)
        Me.tableKunder = New KunderDataTable()
        MyBase.Tables.Add(Me.tableKunder)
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

    Public Delegate Sub KunderRowChangeEventHandler(ByVal sender As Object, ByVal e As KunderRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DagsPlanKoreTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of DagsPlanKoreTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnKoreturStartTid As Global.System.Data.DataColumn

        Private columnKoreturSlutTid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DagsPlanKoreTure"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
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

        Public ReadOnly Property AfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangSted
            End Get
        End Property

        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property KoreturStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreturStartTid
            End Get
        End Property

        Public ReadOnly Property KoreturSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreturSlutTid
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DagsPlanKoreTureRow
            Get
                Return CType(Me.Rows(index),DagsPlanKoreTureRow)
            End Get
        End Property

        Public Function FindByKoreTurID(ByVal KoreTurID As Long) As DagsPlanKoreTureRow
            Return CType(Me.Rows.Find(New Object() {KoreTurID}),DagsPlanKoreTureRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DagsPlanKoreTureDataTable = CType(MyBase.Clone,DagsPlanKoreTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DagsPlanKoreTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnKoreturStartTid = MyBase.Columns("KoreturStartTid")
            Me.columnKoreturSlutTid = MyBase.Columns("KoreturSlutTid")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnKoreturStartTid = New Global.System.Data.DataColumn("KoreturStartTid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturStartTid)
            Me.columnKoreturSlutTid = New Global.System.Data.DataColumn("KoreturSlutTid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturSlutTid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.Unique = true
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DagsPlanKoreTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DagsPlanKoreTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DagsPlanPassagererDataTable
        Inherits Global.System.Data.TypedTableBase(Of DagsPlanPassagererRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnKundeIdent As Global.System.Data.DataColumn

        Private columnAntalPassagerer As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DagsPlanPassagerer"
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

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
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

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DagsPlanPassagererRow
            Get
                Return CType(Me.Rows(index),DagsPlanPassagererRow)
            End Get
        End Property

        Public Function FindByPassagerID(ByVal PassagerID As Long) As DagsPlanPassagererRow
            Return CType(Me.Rows.Find(New Object() {PassagerID}),DagsPlanPassagererRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DagsPlanPassagererDataTable = CType(MyBase.Clone,DagsPlanPassagererDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DagsPlanPassagererDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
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
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.Unique = true
            Me.columnKoreTurIdent.AllowDBNull = false
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnBagage.MaxLength = 24
            Me.columnBemærkning.MaxLength = 256
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DagsPlanPassagererRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DagsPlanPassagererRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DagsplanVagterDataTable
        Inherits Global.System.Data.TypedTableBase(Of DagsplanVagterRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnTelefonID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DagsplanVagter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VagtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtID
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property TelefonIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonID
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DagsplanVagterRow
            Get
                Return CType(Me.Rows(index),DagsplanVagterRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DagsplanVagterDataTable = CType(MyBase.Clone,DagsplanVagterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DagsplanVagterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtID = MyBase.Columns("VagtID")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnTelefonID = MyBase.Columns("TelefonID")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnTelefonID = New Global.System.Data.DataColumn("TelefonID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.Unique = true
            Me.columnVogn.MaxLength = 50
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnTelefonID.MaxLength = 100
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DagsplanVagterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DagsplanVagterRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KunderDataTable
        Inherits Global.System.Data.TypedTableBase(Of KunderRow)

        Private columnKundeID As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnAktiv As Global.System.Data.DataColumn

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

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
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
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnAktiv = MyBase.Columns("Aktiv")
        End Sub

        Private Sub InitClass()
            Me.columnKundeID = New Global.System.Data.DataColumn("KundeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeID)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundeID}, true))
            Me.columnKundeID.AutoIncrement = true
            Me.columnKundeID.AutoIncrementSeed = -1
            Me.columnKundeID.AutoIncrementStep = -1
            Me.columnKundeID.AllowDBNull = false
            Me.columnKundeID.ReadOnly = true
            Me.columnKundeID.Unique = true
            Me.columnKundeNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KunderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KunderRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnSamkorselKode As Global.System.Data.DataColumn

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

        Public ReadOnly Property SamkorselKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamkorselKode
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
            Me.columnSamkorselKode = MyBase.Columns("SamkorselKode")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnSamkorselKode = New Global.System.Data.DataColumn("SamkorselKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamkorselKode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
            Me.columnSamkorselKode.MaxLength = 3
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
    Partial Public Class DagsPlanKoreTureRow
        Inherits Global.System.Data.DataRow

        Private tableDagsPlanKoreTure As DagsPlanKoreTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDagsPlanKoreTure = CType(Me.Table,DagsPlanKoreTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableDagsPlanKoreTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.VagtColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.DatoColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.StatusColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KoreturStartTid() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.KoreturStartTidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturStartTid' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.KoreturStartTidColumn) = value
            End Set
        End Property

        Public Property KoreturSlutTid() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanKoreTure.KoreturSlutTidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturSlutTid' in table 'DagsPlanKoreTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanKoreTure.KoreturSlutTidColumn) = value
            End Set
        End Property

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableDagsPlanKoreTure.StatusColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DagsPlanPassagererRow
        Inherits Global.System.Data.DataRow

        Private tableDagsPlanPassagerer As DagsPlanPassagererDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDagsPlanPassagerer = CType(Me.Table,DagsPlanPassagererDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableDagsPlanPassagerer.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableDagsPlanPassagerer.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.DatoColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.StatusColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.BagageColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.BemærkningColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.PrisColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDagsPlanPassagerer.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'DagsPlanPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsPlanPassagerer.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Function IsMasterPassagerIdentNull() As Boolean
            Return Me.IsNull(Me.tableDagsPlanPassagerer.MasterPassagerIdentColumn)
        End Function

        Public Function IsDatoNull() As Boolean
            Return Me.IsNull(Me.tableDagsPlanPassagerer.DatoColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DagsplanVagterRow
        Inherits Global.System.Data.DataRow

        Private tableDagsplanVagter As DagsplanVagterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDagsplanVagter = CType(Me.Table,DagsplanVagterDataTable)
        End Sub

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableDagsplanVagter.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDagsplanVagter.VagtIDColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                If Me.IsNull(Me.tableDagsplanVagter.VognColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDagsplanVagter.VognColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDagsplanVagter.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagsplanVagter.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'DagsplanVagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsplanVagter.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property TelefonID() As String
            Get
                If Me.IsNull(Me.tableDagsplanVagter.TelefonIDColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDagsplanVagter.TelefonIDColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDagsplanVagter.TelefonIDColumn) = value
            End Set
        End Property

        Public Function IsChaufforNavnNull() As Boolean
            Return Me.IsNull(Me.tableDagsplanVagter.ChaufforNavnColumn)
        End Function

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

        Public Function IsKundeNavnNull() As Boolean
            Return Me.IsNull(Me.tableKunder.KundeNavnColumn)
        End Function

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

        Public Property SamkorselKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.SamkorselKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamkorselKode' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.SamkorselKodeColumn) = value
            End Set
        End Property

        Public Function IsSamkorselKodeNull() As Boolean
            Return Me.IsNull(Me.tableRekvirent.SamkorselKodeColumn)
        End Function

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
