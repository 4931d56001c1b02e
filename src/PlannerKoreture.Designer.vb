Option Strict Off
Option Explicit On

Partial Public Class PlannerKoreture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KorePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chTidTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchTidType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FakturaSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChaufforPrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforPrisKode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChaufforSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforSats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChaufforFastPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforFastPris
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAfregning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OmsatningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmsatning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FakturaSatsBelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSatsBelob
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As KorePlanRow
            Get
                Return CType(Me.Rows(index),KorePlanRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KorePlanRowChanging As KorePlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KorePlanRowChanged As KorePlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KorePlanRowDeleting As KorePlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KorePlanRowDeleted As KorePlanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddKorePlanRow(ByVal row As KorePlanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddKorePlanRow( _
                    ByVal Dato As Date,  _
                    ByVal NU As Integer,  _
                    ByVal KorselIdent As Long,  _
                    ByVal MasterKoreTurIdent As Long,  _
                    ByVal AutoType As Integer,  _
                    ByVal AutoDato As Date,  _
                    ByVal AfgangTid As String,  _
                    ByVal AnkomstTid As String,  _
                    ByVal AfgangSted As String,  _
                    ByVal AnkomstSted As String,  _
                    ByVal Bemarkning As String,  _
                    ByVal Status As Integer,  _
                    ByVal Pris As Decimal,  _
                    ByVal PrisKode As Short,  _
                    ByVal Distance As Decimal,  _
                    ByVal RekvirentIdent As Long,  _
                    ByVal ManualChanged As Boolean,  _
                    ByVal VognNummer As String,  _
                    ByVal KoreUger As Integer,  _
                    ByVal Vogn As Integer,  _
                    ByVal Chauffor As Integer,  _
                    ByVal Vagt As Long,  _
                    ByVal chDistance As Decimal,  _
                    ByVal chPris As Decimal,  _
                    ByVal chPrisType As Integer,  _
                    ByVal chFlex As Decimal,  _
                    ByVal chFlexBrugerBetaling As Decimal,  _
                    ByVal chStartTid As String,  _
                    ByVal chSlutTid As String,  _
                    ByVal chAndetStartTid As String,  _
                    ByVal chAndetSlutTid As String,  _
                    ByVal BeregnetTid As Decimal,  _
                    ByVal chTidType As Integer,  _
                    ByVal FakturaSats As Integer,  _
                    ByVal ChaufforPrisKode As Integer,  _
                    ByVal ChaufforSats As Integer,  _
                    ByVal ChaufforFastPris As Decimal,  _
                    ByVal chAfregning As Decimal,  _
                    ByVal Omsatning As Decimal,  _
                    ByVal TimeStamp() As Byte,  _
                    ByVal FakturaSatsBelob As Decimal,  _
                    ByVal KoreturStartGPS As String,  _
                    ByVal KoreturStartTid As Date,  _
                    ByVal KoreturSlutGPS As String,  _
                    ByVal KoreturSlutTid As Date) As KorePlanRow
            Dim rowKorePlanRow As KorePlanRow = CType(Me.NewRow,KorePlanRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Dato, NU, KorselIdent, MasterKoreTurIdent, AutoType, AutoDato, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Bemarkning, Status, Pris, PrisKode, Distance, RekvirentIdent, ManualChanged, VognNummer, KoreUger, Vogn, Chauffor, Vagt, chDistance, chPris, chPrisType, chFlex, chFlexBrugerBetaling, chStartTid, chSlutTid, chAndetStartTid, chAndetSlutTid, BeregnetTid, chTidType, FakturaSats, ChaufforPrisKode, ChaufforSats, ChaufforFastPris, chAfregning, Omsatning, TimeStamp, FakturaSatsBelob, KoreturStartGPS, KoreturStartTid, KoreturSlutGPS, KoreturSlutTid}
            rowKorePlanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKorePlanRow)
            Return rowKorePlanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByKoreTurID(ByVal KoreTurID As Long) As KorePlanRow
            Return CType(Me.Rows.Find(New Object() {KoreTurID}),KorePlanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KorePlanDataTable = CType(MyBase.Clone,KorePlanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KorePlanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnManualChanged = MyBase.Columns("ManualChanged")
            Me.columnVognNummer = MyBase.Columns("VognNummer")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChauffor = MyBase.Columns("Chauffor")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnchStartTid = MyBase.Columns("chStartTid")
            Me.columnchSlutTid = MyBase.Columns("chSlutTid")
            Me.columnchAndetStartTid = MyBase.Columns("chAndetStartTid")
            Me.columnchAndetSlutTid = MyBase.Columns("chAndetSlutTid")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnchTidType = MyBase.Columns("chTidType")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
            Me.columnChaufforPrisKode = MyBase.Columns("ChaufforPrisKode")
            Me.columnChaufforSats = MyBase.Columns("ChaufforSats")
            Me.columnChaufforFastPris = MyBase.Columns("ChaufforFastPris")
            Me.columnchAfregning = MyBase.Columns("chAfregning")
            Me.columnOmsatning = MyBase.Columns("Omsatning")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnFakturaSatsBelob = MyBase.Columns("FakturaSatsBelob")
            Me.columnKoreturStartGPS = MyBase.Columns("KoreturStartGPS")
            Me.columnKoreturStartTid = MyBase.Columns("KoreturStartTid")
            Me.columnKoreturSlutGPS = MyBase.Columns("KoreturSlutGPS")
            Me.columnKoreturSlutTid = MyBase.Columns("KoreturSlutTid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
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
            Me.columnchAndetStartTid = New Global.System.Data.DataColumn("chAndetStartTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAndetStartTid)
            Me.columnchAndetSlutTid = New Global.System.Data.DataColumn("chAndetSlutTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAndetSlutTid)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnchTidType = New Global.System.Data.DataColumn("chTidType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchTidType)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.columnChaufforPrisKode = New Global.System.Data.DataColumn("ChaufforPrisKode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforPrisKode)
            Me.columnChaufforSats = New Global.System.Data.DataColumn("ChaufforSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforSats)
            Me.columnChaufforFastPris = New Global.System.Data.DataColumn("ChaufforFastPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforFastPris)
            Me.columnchAfregning = New Global.System.Data.DataColumn("chAfregning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregning)
            Me.columnOmsatning = New Global.System.Data.DataColumn("Omsatning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmsatning)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnFakturaSatsBelob = New Global.System.Data.DataColumn("FakturaSatsBelob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSatsBelob)
            Me.columnKoreturStartGPS = New Global.System.Data.DataColumn("KoreturStartGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturStartGPS)
            Me.columnKoreturStartTid = New Global.System.Data.DataColumn("KoreturStartTid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturStartTid)
            Me.columnKoreturSlutGPS = New Global.System.Data.DataColumn("KoreturSlutGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturSlutGPS)
            Me.columnKoreturSlutTid = New Global.System.Data.DataColumn("KoreturSlutTid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreturSlutTid)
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
            Me.columnTimeStamp.ReadOnly = true
            Me.columnKoreturStartGPS.MaxLength = 100
            Me.columnKoreturSlutGPS.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewKorePlanRow() As KorePlanRow
            Return CType(Me.NewRow,KorePlanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KorePlanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KorePlanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KorePlanRowChanged(Me, New KorePlanRowChangeEvent(CType(e.Row,KorePlanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KorePlanRowChanging(Me, New KorePlanRowChangeEvent(CType(e.Row,KorePlanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KorePlanRowDeleted(Me, New KorePlanRowChangeEvent(CType(e.Row,KorePlanRow), e.Action))
        End Sub
        
    End Class
    
End Class
