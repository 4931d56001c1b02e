Partial Public Class dsDagensPriser
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dagensTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of dagensTureRow)
        
        Private columnAfgangTid As Global.System.Data.DataColumn
        
        Private columnAnkomstTid As Global.System.Data.DataColumn
        
        Private columnAfgangSted As Global.System.Data.DataColumn
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnBemarkning As Global.System.Data.DataColumn
        
        Private columnKoreTurID As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnVagt As Global.System.Data.DataColumn
        
        Private columnPris As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnVognNummer As Global.System.Data.DataColumn
        
        Private columnPrisKode As Global.System.Data.DataColumn
        
        Private columnFakturaSats As Global.System.Data.DataColumn
        
        Private columnRekvirentNavn As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBeregnetTid As Global.System.Data.DataColumn
        
        Private columnSatsTypeID As Global.System.Data.DataColumn
        
        Private columnPrisKodeID As Global.System.Data.DataColumn
        
        Private columnChaufforSats As Global.System.Data.DataColumn
        
        Private columnchDistance As Global.System.Data.DataColumn
        
        Private columnchPris As Global.System.Data.DataColumn
        
        Private columnchFlex As Global.System.Data.DataColumn
        
        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn
        
        Private columnVogn As Global.System.Data.DataColumn
        
        Private columnChauffor As Global.System.Data.DataColumn
        
        Private columnRekvirentIdent As Global.System.Data.DataColumn
        
        Private columnSatsBelob As Global.System.Data.DataColumn
        
        Private columnKontantPrisType As Global.System.Data.DataColumn
        
        Private columnchPrisType As Global.System.Data.DataColumn
        
        Private columnSatsTypeBelob As Global.System.Data.DataColumn
        
        Private columnKoreturStartGPS As Global.System.Data.DataColumn
        
        Private columnKoreturStartTid As Global.System.Data.DataColumn
        
        Private columnKoreturSlutGPS As Global.System.Data.DataColumn
        
        Private columnKoreturSlutTid As Global.System.Data.DataColumn
        
        Private columngpsDistance As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChaufforSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforSats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPris
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chFlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chFlexBrugerBetalingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlexBrugerBetaling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChaufforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChauffor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SatsBelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsBelob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KontantPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontantPrisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SatsTypeBelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsTypeBelob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreturStartGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreturStartGPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreturStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreturStartTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreturSlutGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreturSlutGPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreturSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreturSlutTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property gpsDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngpsDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dagensTureRow
            Get
                Return CType(Me.Rows(index),dagensTureRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event dagensTureRowChanging As dagensTureRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event dagensTureRowChanged As dagensTureRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event dagensTureRowDeleting As dagensTureRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event dagensTureRowDeleted As dagensTureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AdddagensTureRow(ByVal row As dagensTureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AdddagensTureRow( _
                    ByVal AfgangTid As String,  _
                    ByVal AnkomstTid As String,  _
                    ByVal AfgangSted As String,  _
                    ByVal AnkomstSted As String,  _
                    ByVal Bemarkning As String,  _
                    ByVal Dato As Date,  _
                    ByVal Vagt As Long,  _
                    ByVal Pris As Decimal,  _
                    ByVal Distance As Decimal,  _
                    ByVal VognNummer As String,  _
                    ByVal PrisKode As String,  _
                    ByVal FakturaSats As String,  _
                    ByVal RekvirentNavn As String,  _
                    ByVal Status As String,  _
                    ByVal BeregnetTid As Decimal,  _
                    ByVal PrisKodeID As Integer,  _
                    ByVal ChaufforSats As Integer,  _
                    ByVal chDistance As Decimal,  _
                    ByVal chPris As Decimal,  _
                    ByVal chFlex As Decimal,  _
                    ByVal chFlexBrugerBetaling As Decimal,  _
                    ByVal Vogn As String,  _
                    ByVal Chauffor As String,  _
                    ByVal RekvirentIdent As Long,  _
                    ByVal SatsBelob As Decimal,  _
                    ByVal KontantPrisType As String,  _
                    ByVal chPrisType As Integer,  _
                    ByVal SatsTypeBelob As Decimal,  _
                    ByVal KoreturStartGPS As String,  _
                    ByVal KoreturStartTid As Date,  _
                    ByVal KoreturSlutGPS As String,  _
                    ByVal KoreturSlutTid As Date,  _
                    ByVal gpsDistance As Decimal) As dagensTureRow
            Dim rowdagensTureRow As dagensTureRow = CType(Me.NewRow,dagensTureRow)
            Dim columnValuesArray() As Object = New Object() {AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Bemarkning, Nothing, Dato, Vagt, Pris, Distance, VognNummer, PrisKode, FakturaSats, RekvirentNavn, Status, BeregnetTid, Nothing, PrisKodeID, ChaufforSats, chDistance, chPris, chFlex, chFlexBrugerBetaling, Vogn, Chauffor, RekvirentIdent, SatsBelob, KontantPrisType, chPrisType, SatsTypeBelob, KoreturStartGPS, KoreturStartTid, KoreturSlutGPS, KoreturSlutTid, gpsDistance}
            rowdagensTureRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdagensTureRow)
            Return rowdagensTureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByKoreTurID(ByVal KoreTurID As Long) As dagensTureRow
            Return CType(Me.Rows.Find(New Object() {KoreTurID}),dagensTureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dagensTureDataTable = CType(MyBase.Clone,dagensTureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dagensTureDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnVognNummer = MyBase.Columns("VognNummer")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnSatsTypeID = MyBase.Columns("SatsTypeID")
            Me.columnPrisKodeID = MyBase.Columns("PrisKodeID")
            Me.columnChaufforSats = MyBase.Columns("ChaufforSats")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChauffor = MyBase.Columns("Chauffor")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnSatsBelob = MyBase.Columns("SatsBelob")
            Me.columnKontantPrisType = MyBase.Columns("KontantPrisType")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
            Me.columnSatsTypeBelob = MyBase.Columns("SatsTypeBelob")
            Me.columnKoreturStartGPS = MyBase.Columns("KoreturStartGPS")
            Me.columnKoreturStartTid = MyBase.Columns("KoreturStartTid")
            Me.columnKoreturSlutGPS = MyBase.Columns("KoreturSlutGPS")
            Me.columnKoreturSlutTid = MyBase.Columns("KoreturSlutTid")
            Me.columngpsDistance = MyBase.Columns("gpsDistance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnVognNummer = New Global.System.Data.DataColumn("VognNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognNummer)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnSatsTypeID = New Global.System.Data.DataColumn("SatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeID)
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnChaufforSats = New Global.System.Data.DataColumn("ChaufforSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforSats)
            Me.columnchDistance = New Global.System.Data.DataColumn("chDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchDistance)
            Me.columnchPris = New Global.System.Data.DataColumn("chPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPris)
            Me.columnchFlex = New Global.System.Data.DataColumn("chFlex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlex)
            Me.columnchFlexBrugerBetaling = New Global.System.Data.DataColumn("chFlexBrugerBetaling", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlexBrugerBetaling)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChauffor = New Global.System.Data.DataColumn("Chauffor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChauffor)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnSatsBelob = New Global.System.Data.DataColumn("SatsBelob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsBelob)
            Me.columnKontantPrisType = New Global.System.Data.DataColumn("KontantPrisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontantPrisType)
            Me.columnchPrisType = New Global.System.Data.DataColumn("chPrisType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisType)
            Me.columnSatsTypeBelob = New Global.System.Data.DataColumn("SatsTypeBelob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeBelob)
            Me.columnKoreturStartGPS = New Global.System.Data.DataColumn("KoreturStartGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturStartGPS)
            Me.columnKoreturStartTid = New Global.System.Data.DataColumn("KoreturStartTid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturStartTid)
            Me.columnKoreturSlutGPS = New Global.System.Data.DataColumn("KoreturSlutGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturSlutGPS)
            Me.columnKoreturSlutTid = New Global.System.Data.DataColumn("KoreturSlutTid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturSlutTid)
            Me.columngpsDistance = New Global.System.Data.DataColumn("gpsDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngpsDistance)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnBemarkning.MaxLength = 256
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
            Me.columnVognNummer.MaxLength = 20
            Me.columnPrisKode.MaxLength = 50
            Me.columnFakturaSats.MaxLength = 64
            Me.columnRekvirentNavn.MaxLength = 50
            Me.columnStatus.MaxLength = 16
            Me.columnSatsTypeID.AutoIncrement = true
            Me.columnSatsTypeID.AutoIncrementSeed = -1
            Me.columnSatsTypeID.AutoIncrementStep = -1
            Me.columnSatsTypeID.ReadOnly = true
            Me.columnchPris.DefaultValue = CType(0D,Decimal)
            Me.columnVogn.MaxLength = 50
            Me.columnChauffor.MaxLength = 50
            Me.columnKontantPrisType.MaxLength = 32
            Me.columnSatsTypeBelob.ReadOnly = true
            Me.columnKoreturStartGPS.MaxLength = 100
            Me.columnKoreturSlutGPS.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewdagensTureRow() As dagensTureRow
            Return CType(Me.NewRow,dagensTureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dagensTureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dagensTureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dagensTureRowChangedEvent) Is Nothing) Then
                RaiseEvent dagensTureRowChanged(Me, New dagensTureRowChangeEvent(CType(e.Row,dagensTureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dagensTureRowChangingEvent) Is Nothing) Then
                RaiseEvent dagensTureRowChanging(Me, New dagensTureRowChangeEvent(CType(e.Row,dagensTureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dagensTureRowDeletedEvent) Is Nothing) Then
                RaiseEvent dagensTureRowDeleted(Me, New dagensTureRowChangeEvent(CType(e.Row,dagensTureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dagensTureRowDeletingEvent) Is Nothing) Then
                RaiseEvent dagensTureRowDeleting(Me, New dagensTureRowChangeEvent(CType(e.Row,dagensTureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovedagensTureRow(ByVal row As dagensTureRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

Partial Public Class dsDagensPriser
    Private tabledagensTure As dagensTureDataTable

    Private tableVogne As VogneDataTable

    Private tablePrisKode As PrisKodeDataTable

    Private tableKontantType As KontantTypeDataTable

    Private tableDagensPassagerer As DagensPassagererDataTable

    Private relationdagensTure_DagensPassagerer As Global.System.Data.DataRelation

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
    Public ReadOnly Property dagensTure() As dagensTureDataTable
        Get
            Return Me.tabledagensTure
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
    Public ReadOnly Property PrisKode() As PrisKodeDataTable
        Get
            Return Me.tablePrisKode
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KontantType() As KontantTypeDataTable
        Get
            Return Me.tableKontantType
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DagensPassagerer() As DagensPassagererDataTable
        Get
            Return Me.tableDagensPassagerer
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDagensPriser = CType(MyBase.Clone,dsDagensPriser)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledagensTure = CType(MyBase.Tables("dagensTure"),dagensTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledagensTure) Is Nothing) Then
                Me.tabledagensTure.InitVars
            End If
        End If
        Me.tableVogne = CType(MyBase.Tables("Vogne"),VogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVogne) Is Nothing) Then
                Me.tableVogne.InitVars
            End If
        End If
        Me.tablePrisKode = CType(MyBase.Tables("PrisKode"),PrisKodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrisKode) Is Nothing) Then
                Me.tablePrisKode.InitVars
            End If
        End If
        Me.tableKontantType = CType(MyBase.Tables("KontantType"),KontantTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKontantType) Is Nothing) Then
                Me.tableKontantType.InitVars
            End If
        End If
        Me.tableDagensPassagerer = CType(MyBase.Tables("DagensPassagerer"),DagensPassagererDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDagensPassagerer) Is Nothing) Then
                Me.tableDagensPassagerer.InitVars
            End If
        End If
        Me.relationdagensTure_DagensPassagerer = Me.Relations("dagensTure_DagensPassagerer")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsDagensPriser"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDagensPriser.xsd"
        Me.EnforceConstraints = true
        Me.tabledagensTure = New dagensTureDataTable()
        MyBase.Tables.Add(Me.tabledagensTure)
        Me.tableVogne = New VogneDataTable()
        MyBase.Tables.Add(Me.tableVogne)
        Me.tablePrisKode = New PrisKodeDataTable()
        MyBase.Tables.Add(Me.tablePrisKode)
        Me.tableKontantType = New KontantTypeDataTable()
        MyBase.Tables.Add(Me.tableKontantType)
        Me.tableDagensPassagerer = New DagensPassagererDataTable()
        MyBase.Tables.Add(Me.tableDagensPassagerer)
        Me.relationdagensTure_DagensPassagerer = New Global.System.Data.DataRelation("dagensTure_DagensPassagerer", New Global.System.Data.DataColumn() {Me.tabledagensTure.KoreTurIDColumn}, New Global.System.Data.DataColumn() {Me.tableDagensPassagerer.KoreTurIdentColumn}, false)
        Me.Relations.Add(Me.relationdagensTure_DagensPassagerer)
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

    Public Delegate Sub dagensTureRowChangeEventHandler(ByVal sender As Object, ByVal e As dagensTureRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class dagensTureDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "dagensTure"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        Public ReadOnly Property VognNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognNummer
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

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property SatsTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsTypeID
            End Get
        End Property

        Public ReadOnly Property PrisKodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKodeID
            End Get
        End Property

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

        Public Overloads Sub AddPrisKodeRow(ByVal row As PrisKodeRow)
            Me.Rows.Add(row)
        End Sub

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
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrisKodeID}, true))
            Me.columnPrisKodeID.AllowDBNull = false
            Me.columnPrisKodeID.Unique = true
            Me.columnPrisKode.MaxLength = 50
        End Sub

        Public Function NewPrisKodeRow() As PrisKodeRow
            Return CType(Me.NewRow,PrisKodeRow)
        End Function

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
    Partial Public Class KontantTypeDataTable
        Private columnKontantTypeID As Global.System.Data.DataColumn

        Private columnKontantType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KontantType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KontantTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontantTypeID
            End Get
        End Property

        Public ReadOnly Property KontantTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontantType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KontantTypeRow
            Get
                Return CType(Me.Rows(index),KontantTypeRow)
            End Get
        End Property

        Public Overloads Sub AddKontantTypeRow(ByVal row As KontantTypeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KontantTypeDataTable = CType(MyBase.Clone,KontantTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KontantTypeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKontantTypeID = MyBase.Columns("KontantTypeID")
            Me.columnKontantType = MyBase.Columns("KontantType")
        End Sub

        Private Sub InitClass()
            Me.columnKontantTypeID = New Global.System.Data.DataColumn("KontantTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontantTypeID)
            Me.columnKontantType = New Global.System.Data.DataColumn("KontantType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontantType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKontantTypeID}, true))
            Me.columnKontantTypeID.AllowDBNull = false
            Me.columnKontantTypeID.Unique = true
            Me.columnKontantType.MaxLength = 32
        End Sub

        Public Function NewKontantTypeRow() As KontantTypeRow
            Return CType(Me.NewRow,KontantTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontantTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontantTypeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DagensPassagererDataTable
        Inherits Global.System.Data.TypedTableBase(Of DagensPassagererRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DagensPassagerer"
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

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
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

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DagensPassagererRow
            Get
                Return CType(Me.Rows(index),DagensPassagererRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DagensPassagererDataTable = CType(MyBase.Clone,DagensPassagererDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DagensPassagererDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKundeNavn.MaxLength = 50
            Me.columnStatus.MaxLength = 16
            Me.columnRekvirentNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DagensPassagererRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DagensPassagererRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dagensTureRow
        Public Property gpsDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.gpsDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gpsDistance' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.gpsDistanceColumn) = value
            End Set
        End Property

        Public Function IsPrisNull() As Boolean
            Return Me.IsNull(Me.tabledagensTure.PrisColumn)
        End Function

        Public Function IsPrisKodeIDNull() As Boolean
            Return Me.IsNull(Me.tabledagensTure.PrisKodeIDColumn)
        End Function

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tabledagensTure.RekvirentIdentColumn)
        End Function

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
    Partial Public Class PrisKodeRow
        Inherits Global.System.Data.DataRow

        Private tablePrisKode As PrisKodeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrisKode = CType(Me.Table,PrisKodeDataTable)
        End Sub

        Public Property PrisKodeID() As Integer
            Get
                Return CType(Me(Me.tablePrisKode.PrisKodeIDColumn),Integer)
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
    Partial Public Class KontantTypeRow
        Inherits Global.System.Data.DataRow

        Private tableKontantType As KontantTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKontantType = CType(Me.Table,KontantTypeDataTable)
        End Sub

        Public Property KontantTypeID() As Integer
            Get
                Return CType(Me(Me.tableKontantType.KontantTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKontantType.KontantTypeIDColumn) = value
            End Set
        End Property

        Public Property KontantType() As String
            Get
                Try 
                    Return CType(Me(Me.tableKontantType.KontantTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontantType' in table 'KontantType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKontantType.KontantTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DagensPassagererRow
        Inherits Global.System.Data.DataRow

        Private tableDagensPassagerer As DagensPassagererDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDagensPassagerer = CType(Me.Table,DagensPassagererDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableDagensPassagerer.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableDagensPassagerer.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDagensPassagerer.KoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurIdent' in table 'DagensPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagensPassagerer.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagensPassagerer.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'DagensPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagensPassagerer.KundeNavnColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagensPassagerer.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'DagensPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagensPassagerer.StatusColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDagensPassagerer.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'DagensPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagensPassagerer.PrisColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDagensPassagerer.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'DagensPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagensPassagerer.RekvirentNavnColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class dagensTureRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dagensTureRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dagensTureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
