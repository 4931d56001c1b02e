Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPrisSaetTur"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPrisSaetTur
    Inherits Global.System.Data.DataSet

    Private tableKoreTur As KoreTurDataTable

    Private tablePrisType As PrisTypeDataTable

    Private tableSatser As SatserDataTable

    Private tableVogne As VogneDataTable

    Private tableChauffor As ChaufforDataTable

    Private tablePrisKode As PrisKodeDataTable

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
    Public ReadOnly Property KoreTur() As KoreTurDataTable
        Get
            Return Me.tableKoreTur
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrisType() As PrisTypeDataTable
        Get
            Return Me.tablePrisType
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satser() As SatserDataTable
        Get
            Return Me.tableSatser
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vogne() As VogneDataTable
        Get
            Return Me.tableVogne
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chauffor() As ChaufforDataTable
        Get
            Return Me.tableChauffor
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrisKode() As PrisKodeDataTable
        Get
            Return Me.tablePrisKode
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
        Dim cln As dsPrisSaetTur = CType(MyBase.Clone,dsPrisSaetTur)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKoreTur = CType(MyBase.Tables("KoreTur"),KoreTurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKoreTur) Is Nothing) Then
                Me.tableKoreTur.InitVars
            End If
        End If
        Me.tablePrisType = CType(MyBase.Tables("PrisType"),PrisTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrisType) Is Nothing) Then
                Me.tablePrisType.InitVars
            End If
        End If
        Me.tableSatser = CType(MyBase.Tables("Satser"),SatserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatser) Is Nothing) Then
                Me.tableSatser.InitVars
            End If
        End If
        Me.tableVogne = CType(MyBase.Tables("Vogne"),VogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVogne) Is Nothing) Then
                Me.tableVogne.InitVars
            End If
        End If
        Me.tableChauffor = CType(MyBase.Tables("Chauffor"),ChaufforDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChauffor) Is Nothing) Then
                Me.tableChauffor.InitVars
            End If
        End If
        Me.tablePrisKode = CType(MyBase.Tables("PrisKode"),PrisKodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrisKode) Is Nothing) Then
                Me.tablePrisKode.InitVars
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
        Me.DataSetName = "dsPrisSaetTur"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPrisSaetTur.xsd"
        Me.EnforceConstraints = true
        Me.tableKoreTur = New KoreTurDataTable()
        MyBase.Tables.Add(Me.tableKoreTur)
        Me.tablePrisType = New PrisTypeDataTable()
        MyBase.Tables.Add(Me.tablePrisType)
        Me.tableSatser = New SatserDataTable()
        MyBase.Tables.Add(Me.tableSatser)
        Me.tableVogne = New VogneDataTable()
        MyBase.Tables.Add(Me.tableVogne)
        Me.tableChauffor = New ChaufforDataTable()
        MyBase.Tables.Add(Me.tableChauffor)
        Me.tablePrisKode = New PrisKodeDataTable()
        MyBase.Tables.Add(Me.tablePrisKode)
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

    Public Delegate Sub KoreTurRowChangeEventHandler(ByVal sender As Object, ByVal e As KoreTurRowChangeEvent)

    Public Delegate Sub ChaufforRowChangeEventHandler(ByVal sender As Object, ByVal e As ChaufforRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KoreTurDataTable
        Inherits Global.System.Data.TypedTableBase(Of KoreTurRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnFakturaSats As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Private columnBeregnetTid As Global.System.Data.DataColumn

        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn

        Private columnchFlex As Global.System.Data.DataColumn

        Private columnchDistance As Global.System.Data.DataColumn

        Private columnchPris As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Private columnChauffor As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KoreTur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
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

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property FakturaSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSats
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

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property chFlexBrugerBetalingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlexBrugerBetaling
            End Get
        End Property

        Public ReadOnly Property chFlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlex
            End Get
        End Property

        Public ReadOnly Property chDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchDistance
            End Get
        End Property

        Public ReadOnly Property chPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPris
            End Get
        End Property

        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
            End Get
        End Property

        Public ReadOnly Property ChaufforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChauffor
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KoreTurRow
            Get
                Return CType(Me.Rows(index),KoreTurRow)
            End Get
        End Property

        Public Event KoreTurRowChanging As KoreTurRowChangeEventHandler

        Public Event KoreTurRowChanged As KoreTurRowChangeEventHandler

        Public Event KoreTurRowDeleting As KoreTurRowChangeEventHandler

        Public Event KoreTurRowDeleted As KoreTurRowChangeEventHandler

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KoreTurDataTable = CType(MyBase.Clone,KoreTurDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KoreTurDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
            Me.columnChauffor = MyBase.Columns("Chauffor")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnchFlexBrugerBetaling = New Global.System.Data.DataColumn("chFlexBrugerBetaling", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlexBrugerBetaling)
            Me.columnchFlex = New Global.System.Data.DataColumn("chFlex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlex)
            Me.columnchDistance = New Global.System.Data.DataColumn("chDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchDistance)
            Me.columnchPris = New Global.System.Data.DataColumn("chPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPris)
            Me.columnchPrisType = New Global.System.Data.DataColumn("chPrisType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisType)
            Me.columnChauffor = New Global.System.Data.DataColumn("Chauffor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChauffor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KoreTurRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KoreTurRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PrisTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrisTypeRow)

        Private columnchPrisTypeID As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PrisType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property chPrisTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisTypeID
            End Get
        End Property

        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PrisTypeRow
            Get
                Return CType(Me.Rows(index),PrisTypeRow)
            End Get
        End Property

        Public Overloads Sub AddPrisTypeRow(ByVal row As PrisTypeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrisTypeDataTable = CType(MyBase.Clone,PrisTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrisTypeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchPrisTypeID = MyBase.Columns("chPrisTypeID")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
        End Sub

        Private Sub InitClass()
            Me.columnchPrisTypeID = New Global.System.Data.DataColumn("chPrisTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisTypeID)
            Me.columnchPrisType = New Global.System.Data.DataColumn("chPrisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchPrisTypeID}, true))
            Me.columnchPrisTypeID.AllowDBNull = false
            Me.columnchPrisTypeID.Unique = true
            Me.columnchPrisType.MaxLength = 32
        End Sub

        Public Function NewPrisTypeRow() As PrisTypeRow
            Return CType(Me.NewRow,PrisTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrisTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrisTypeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SatserDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatserRow)

        Private columnSatsTypeID As Global.System.Data.DataColumn

        Private columnSatstype As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Satser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property SatsTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsTypeID
            End Get
        End Property

        Public ReadOnly Property SatstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatstype
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SatserRow
            Get
                Return CType(Me.Rows(index),SatserRow)
            End Get
        End Property

        Public Overloads Sub AddSatserRow(ByVal row As SatserRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SatserDataTable = CType(MyBase.Clone,SatserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SatserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSatsTypeID = MyBase.Columns("SatsTypeID")
            Me.columnSatstype = MyBase.Columns("Satstype")
        End Sub

        Private Sub InitClass()
            Me.columnSatsTypeID = New Global.System.Data.DataColumn("SatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeID)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSatsTypeID}, true))
            Me.columnSatsTypeID.AllowDBNull = false
            Me.columnSatsTypeID.Unique = true
            Me.columnSatstype.MaxLength = 64
        End Sub

        Public Function NewSatserRow() As SatserRow
            Return CType(Me.NewRow,SatserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SatserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SatserRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VogneDataTable
        Inherits Global.System.Data.TypedTableBase(Of VogneRow)

        Private columnVognID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vogne"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VogneRow
            Get
                Return CType(Me.Rows(index),VogneRow)
            End Get
        End Property

        Public Overloads Sub AddVogneRow(ByVal row As VogneRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VogneDataTable = CType(MyBase.Clone,VogneDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VogneDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnVogn = MyBase.Columns("Vogn")
        End Sub

        Private Sub InitClass()
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVognID}, true))
            Me.columnVognID.AllowDBNull = false
            Me.columnVognID.Unique = true
            Me.columnVogn.MaxLength = 50
        End Sub

        Public Function NewVogneRow() As VogneRow
            Return CType(Me.NewRow,VogneRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VogneRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VogneRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforRow)

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Chauffor"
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

        Public ReadOnly Property ChaufforIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforID
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforRow
            Get
                Return CType(Me.Rows(index),ChaufforRow)
            End Get
        End Property

        Public Event ChaufforRowChanging As ChaufforRowChangeEventHandler

        Public Event ChaufforRowChanged As ChaufforRowChangeEventHandler

        Public Event ChaufforRowDeleting As ChaufforRowChangeEventHandler

        Public Event ChaufforRowDeleted As ChaufforRowChangeEventHandler

        Public Overloads Sub AddChaufforRow(ByVal row As ChaufforRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforDataTable = CType(MyBase.Clone,ChaufforDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
        End Sub

        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.Unique = true
            Me.columnChaufforNavn.MaxLength = 50
        End Sub

        Public Function NewChaufforRow() As ChaufforRow
            Return CType(Me.NewRow,ChaufforRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PrisKodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrisKodeRow)

        Private columnPrisKodeID As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PrisKode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PrisKodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKodeID
            End Get
        End Property

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PrisKodeRow
            Get
                Return CType(Me.Rows(index),PrisKodeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrisKodeDataTable = CType(MyBase.Clone,PrisKodeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrisKodeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPrisKodeID = MyBase.Columns("PrisKodeID")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
        End Sub

        Private Sub InitClass()
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrisKodeID}, true))
            Me.columnPrisKodeID.AllowDBNull = false
            Me.columnPrisKodeID.Unique = true
            Me.columnPrisKode.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrisKodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrisKodeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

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

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentRow
            Get
                Return CType(Me.Rows(index),RekvirentRow)
            End Get
        End Property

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
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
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
    Partial Public Class KoreTurRow
        Inherits Global.System.Data.DataRow

        Private tableKoreTur As KoreTurDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoreTur = CType(Me.Table,KoreTurDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKoreTur.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKoreTur.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.VognColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.PrisColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.FakturaSatsColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.StatusColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.PrisKodeColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.chFlexColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.chDistanceColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.chPrisColumn) = value
            End Set
        End Property

        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.chPrisTypeColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTur.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'KoreTur' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTur.ChaufforColumn) = value
            End Set
        End Property

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTur.AfgangTidColumn)
        End Function

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTur.AnkomstTidColumn)
        End Function

        Public Function IsAfgangStedNull() As Boolean
            Return Me.IsNull(Me.tableKoreTur.AfgangStedColumn)
        End Function

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tableKoreTur.AnkomstStedColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PrisTypeRow
        Inherits Global.System.Data.DataRow

        Private tablePrisType As PrisTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrisType = CType(Me.Table,PrisTypeDataTable)
        End Sub

        Public Property chPrisTypeID() As Integer
            Get
                Return CType(Me(Me.tablePrisType.chPrisTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePrisType.chPrisTypeIDColumn) = value
            End Set
        End Property

        Public Property chPrisType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrisType.chPrisTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'PrisType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrisType.chPrisTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatserRow
        Inherits Global.System.Data.DataRow

        Private tableSatser As SatserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatser = CType(Me.Table,SatserDataTable)
        End Sub

        Public Property SatsTypeID() As Integer
            Get
                Return CType(Me(Me.tableSatser.SatsTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSatser.SatsTypeIDColumn) = value
            End Set
        End Property

        Public Property Satstype() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatser.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'Satser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatser.SatstypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VogneRow
        Inherits Global.System.Data.DataRow

        Private tableVogne As VogneDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVogne = CType(Me.Table,VogneDataTable)
        End Sub

        Public Property VognID() As Integer
            Get
                Return CType(Me(Me.tableVogne.VognIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVogne.VognIDColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableVogne.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'Vogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVogne.VognColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforRow
        Inherits Global.System.Data.DataRow

        Private tableChauffor As ChaufforDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChauffor = CType(Me.Table,ChaufforDataTable)
        End Sub

        Public Property ChaufforID() As Integer
            Get
                Return CType(Me(Me.tableChauffor.ChaufforIDColumn),Integer)
            End Get
            Set
                Me(Me.tableChauffor.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.ChaufforNavnColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PrisKodeRow
        Inherits Global.System.Data.DataRow

        Private tablePrisKode As PrisKodeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrisKode = CType(Me.Table,PrisKodeDataTable)
        End Sub

        Public Property PrisKodeID() As Short
            Get
                Return CType(Me(Me.tablePrisKode.PrisKodeIDColumn),Short)
            End Get
            Set
                Me(Me.tablePrisKode.PrisKodeIDColumn) = value
            End Set
        End Property

        Public Property PrisKode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrisKode.PrisKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'PrisKode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrisKode.PrisKodeColumn) = value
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

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KoreTurRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KoreTurRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KoreTurRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ChaufforRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ChaufforRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ChaufforRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
