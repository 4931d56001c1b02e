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
