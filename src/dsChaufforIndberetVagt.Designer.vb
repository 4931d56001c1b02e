Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsChaufforIndberetVagt"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsChaufforIndberetVagt
    Inherits Global.System.Data.DataSet

    Private tableVagt As VagtDataTable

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
    Public ReadOnly Property Vagt() As VagtDataTable
        Get
            Return Me.tableVagt
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsChaufforIndberetVagt = CType(MyBase.Clone,dsChaufforIndberetVagt)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVagt = CType(MyBase.Tables("Vagt"),VagtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagt) Is Nothing) Then
                Me.tableVagt.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsChaufforIndberetVagt"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsChaufforIndberetVagt.xsd"
        Me.EnforceConstraints = true
        Me.tableVagt = New VagtDataTable()
        MyBase.Tables.Add(Me.tableVagt)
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
    Partial Public Class VagtDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnNU As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterKoreTurIdent As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnAutoDato As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Private columnFakturaSats As Global.System.Data.DataColumn

        Private columnDistance As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnManualChanged As Global.System.Data.DataColumn

        Private columnVognNummer As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChauffor As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnChaufforPrisKode As Global.System.Data.DataColumn

        Private columnChaufforSats As Global.System.Data.DataColumn

        Private columnChaufforFastPris As Global.System.Data.DataColumn

        Private columnchDistance As Global.System.Data.DataColumn

        Private columnchPris As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Private columnchFlex As Global.System.Data.DataColumn

        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn

        Private columnchStartTid As Global.System.Data.DataColumn

        Private columnchSlutTid As Global.System.Data.DataColumn

        Private columnchTidType As Global.System.Data.DataColumn

        Private columnBeregnetTid As Global.System.Data.DataColumn

        Private columnchAndetStartTid As Global.System.Data.DataColumn

        Private columnchAndetSlutTid As Global.System.Data.DataColumn

        Private columnchAfregning As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vagt"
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

        Public ReadOnly Property NUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNU
            End Get
        End Property

        Public ReadOnly Property KorselIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorselIdent
            End Get
        End Property

        Public ReadOnly Property MasterKoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterKoreTurIdent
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

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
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

        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property ManualChangedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualChanged
            End Get
        End Property

        Public ReadOnly Property VognNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognNummer
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property ChaufforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChauffor
            End Get
        End Property

        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
            End Get
        End Property

        Public ReadOnly Property ChaufforPrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforPrisKode
            End Get
        End Property

        Public ReadOnly Property ChaufforSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforSats
            End Get
        End Property

        Public ReadOnly Property ChaufforFastPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforFastPris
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

        Public ReadOnly Property chFlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlex
            End Get
        End Property

        Public ReadOnly Property chFlexBrugerBetalingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlexBrugerBetaling
            End Get
        End Property

        Public ReadOnly Property chStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchStartTid
            End Get
        End Property

        Public ReadOnly Property chSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchSlutTid
            End Get
        End Property

        Public ReadOnly Property chTidTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchTidType
            End Get
        End Property

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property chAndetStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAndetStartTid
            End Get
        End Property

        Public ReadOnly Property chAndetSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAndetSlutTid
            End Get
        End Property

        Public ReadOnly Property chAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAfregning
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtRow
            Get
                Return CType(Me.Rows(index),VagtRow)
            End Get
        End Property

        Public Overloads Sub AddVagtRow(ByVal row As VagtRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagtDataTable = CType(MyBase.Clone,VagtDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagtDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnNU = MyBase.Columns("NU")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterKoreTurIdent = MyBase.Columns("MasterKoreTurIdent")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnAutoDato = MyBase.Columns("AutoDato")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnManualChanged = MyBase.Columns("ManualChanged")
            Me.columnVognNummer = MyBase.Columns("VognNummer")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChauffor = MyBase.Columns("Chauffor")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnChaufforPrisKode = MyBase.Columns("ChaufforPrisKode")
            Me.columnChaufforSats = MyBase.Columns("ChaufforSats")
            Me.columnChaufforFastPris = MyBase.Columns("ChaufforFastPris")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnchStartTid = MyBase.Columns("chStartTid")
            Me.columnchSlutTid = MyBase.Columns("chSlutTid")
            Me.columnchTidType = MyBase.Columns("chTidType")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnchAndetStartTid = MyBase.Columns("chAndetStartTid")
            Me.columnchAndetSlutTid = MyBase.Columns("chAndetSlutTid")
            Me.columnchAfregning = MyBase.Columns("chAfregning")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnNU = New Global.System.Data.DataColumn("NU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNU)
            Me.columnKorselIdent = New Global.System.Data.DataColumn("KorselIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselIdent)
            Me.columnMasterKoreTurIdent = New Global.System.Data.DataColumn("MasterKoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterKoreTurIdent)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnAutoDato = New Global.System.Data.DataColumn("AutoDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDato)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnManualChanged = New Global.System.Data.DataColumn("ManualChanged", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualChanged)
            Me.columnVognNummer = New Global.System.Data.DataColumn("VognNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognNummer)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChauffor = New Global.System.Data.DataColumn("Chauffor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChauffor)
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
            Me.columnChaufforPrisKode = New Global.System.Data.DataColumn("ChaufforPrisKode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforPrisKode)
            Me.columnChaufforSats = New Global.System.Data.DataColumn("ChaufforSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforSats)
            Me.columnChaufforFastPris = New Global.System.Data.DataColumn("ChaufforFastPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforFastPris)
            Me.columnchDistance = New Global.System.Data.DataColumn("chDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchDistance)
            Me.columnchPris = New Global.System.Data.DataColumn("chPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPris)
            Me.columnchPrisType = New Global.System.Data.DataColumn("chPrisType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisType)
            Me.columnchFlex = New Global.System.Data.DataColumn("chFlex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlex)
            Me.columnchFlexBrugerBetaling = New Global.System.Data.DataColumn("chFlexBrugerBetaling", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlexBrugerBetaling)
            Me.columnchStartTid = New Global.System.Data.DataColumn("chStartTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchStartTid)
            Me.columnchSlutTid = New Global.System.Data.DataColumn("chSlutTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchSlutTid)
            Me.columnchTidType = New Global.System.Data.DataColumn("chTidType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchTidType)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnchAndetStartTid = New Global.System.Data.DataColumn("chAndetStartTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAndetStartTid)
            Me.columnchAndetSlutTid = New Global.System.Data.DataColumn("chAndetSlutTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAndetSlutTid)
            Me.columnchAfregning = New Global.System.Data.DataColumn("chAfregning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregning)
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
            Me.columnBemarkning.MaxLength = 256
            Me.columnManualChanged.AllowDBNull = false
            Me.columnVognNummer.MaxLength = 20
            Me.columnKoreUger.AllowDBNull = false
            Me.columnchStartTid.MaxLength = 5
            Me.columnchSlutTid.MaxLength = 5
            Me.columnchAndetStartTid.MaxLength = 5
            Me.columnchAndetSlutTid.MaxLength = 5
        End Sub

        Public Function NewVagtRow() As VagtRow
            Return CType(Me.NewRow,VagtRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagtRow
        Inherits Global.System.Data.DataRow

        Private tableVagt As VagtDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagt = CType(Me.Table,VagtDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableVagt.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableVagt.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVagt.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.DatoColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVagt.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.KorselIdentColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.AutoTypeColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.BemarkningColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.StatusColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.PrisColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVagt.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.PrisKodeColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.FakturaSatsColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.DistanceColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVagt.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property ManualChanged() As Boolean
            Get
                Return CType(Me(Me.tableVagt.ManualChangedColumn),Boolean)
            End Get
            Set
                Me(Me.tableVagt.ManualChangedColumn) = value
            End Set
        End Property

        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VognNummerColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Return CType(Me(Me.tableVagt.KoreUgerColumn),Integer)
            End Get
            Set
                Me(Me.tableVagt.KoreUgerColumn) = value
            End Set
        End Property

        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VognColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.ChaufforColumn) = value
            End Set
        End Property

        Public Property Vagt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VagtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VagtColumn) = value
            End Set
        End Property

        Public Property ChaufforPrisKode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.ChaufforPrisKodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforPrisKode' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.ChaufforPrisKodeColumn) = value
            End Set
        End Property

        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.ChaufforSatsColumn) = value
            End Set
        End Property

        Public Property ChaufforFastPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.ChaufforFastPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforFastPris' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.ChaufforFastPrisColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chDistanceColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chPrisColumn) = value
            End Set
        End Property

        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chPrisTypeColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chFlexColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property chTidType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chTidTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chTidType' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chTidTypeColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property chAfregning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagt.chAfregningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAfregning' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.chAfregningColumn) = value
            End Set
        End Property

        Public Sub SetNUNull()
            Me(Me.tableVagt.NUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKorselIdentNull()
            Me(Me.tableVagt.KorselIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMasterKoreTurIdentNull()
            Me(Me.tableVagt.MasterKoreTurIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoTypeNull()
            Me(Me.tableVagt.AutoTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoDatoNull()
            Me(Me.tableVagt.AutoDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangTidNull()
            Me(Me.tableVagt.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstTidNull()
            Me(Me.tableVagt.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstStedNull()
            Me(Me.tableVagt.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBemarkningNull()
            Me(Me.tableVagt.BemarkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognNummerNull()
            Me(Me.tableVagt.VognNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognNull()
            Me(Me.tableVagt.VognColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchStartTidNull()
            Me(Me.tableVagt.chStartTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchSlutTidNull()
            Me(Me.tableVagt.chSlutTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAndetStartTidNull()
            Me(Me.tableVagt.chAndetStartTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAndetSlutTidNull()
            Me(Me.tableVagt.chAndetSlutTidColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
