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

Partial Public Class PlannerKoreture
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
        Dim cln As PlannerKoreture = CType(MyBase.Clone,PlannerKoreture)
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
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "PlannerKoreture"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PlannerKoreture.xsd"
        Me.EnforceConstraints = true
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
    Partial Public Class KorePlanDataTable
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

        Private columnDistance As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnManualChanged As Global.System.Data.DataColumn

        Private columnVognNummer As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChauffor As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnchDistance As Global.System.Data.DataColumn

        Private columnchPris As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Private columnchFlex As Global.System.Data.DataColumn

        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn

        Private columnchStartTid As Global.System.Data.DataColumn

        Private columnchSlutTid As Global.System.Data.DataColumn

        Private columnchAndetStartTid As Global.System.Data.DataColumn

        Private columnchAndetSlutTid As Global.System.Data.DataColumn

        Private columnBeregnetTid As Global.System.Data.DataColumn

        Private columnchTidType As Global.System.Data.DataColumn

        Private columnFakturaSats As Global.System.Data.DataColumn

        Private columnChaufforPrisKode As Global.System.Data.DataColumn

        Private columnChaufforSats As Global.System.Data.DataColumn

        Private columnChaufforFastPris As Global.System.Data.DataColumn

        Private columnchAfregning As Global.System.Data.DataColumn

        Private columnOmsatning As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnFakturaSatsBelob As Global.System.Data.DataColumn

        Private columnKoreturStartGPS As Global.System.Data.DataColumn

        Private columnKoreturStartTid As Global.System.Data.DataColumn

        Private columnKoreturSlutGPS As Global.System.Data.DataColumn

        Private columnKoreturSlutTid As Global.System.Data.DataColumn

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

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.KorselIdentColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AutoTypeColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.BemarkningColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.StatusColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.PrisColumn) = value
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

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.DistanceColumn) = value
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

        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.VognNummerColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Return CType(Me(Me.tableKorePlan.KoreUgerColumn),Integer)
            End Get
            Set
                Me(Me.tableKorePlan.KoreUgerColumn) = value
            End Set
        End Property

        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.VognColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.ChaufforColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.VagtColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chDistanceColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chPrisColumn) = value
            End Set
        End Property

        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chPrisTypeColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chFlexColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.BeregnetTidColumn) = value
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

        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.ChaufforSatsColumn) = value
            End Set
        End Property

        Public Property Omsatning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.OmsatningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omsatning' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.OmsatningColumn) = value
            End Set
        End Property

        Public Property KoreturStartGPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.KoreturStartGPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturStartGPS' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.KoreturStartGPSColumn) = value
            End Set
        End Property

        Public Property KoreturStartTid() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.KoreturStartTidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturStartTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.KoreturStartTidColumn) = value
            End Set
        End Property

        Public Property KoreturSlutGPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.KoreturSlutGPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturSlutGPS' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.KoreturSlutGPSColumn) = value
            End Set
        End Property

        Public Property KoreturSlutTid() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.KoreturSlutTidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturSlutTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.KoreturSlutTidColumn) = value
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
