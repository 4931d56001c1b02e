Option Strict Off
Option Explicit On

Partial Public Class dsLocking
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KoreTurMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of KoreTurMasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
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
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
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
        Public ReadOnly Property ManualChangedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualChanged
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VognNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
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
        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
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
        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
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
        Public ReadOnly Property chStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchStartTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchSlutTid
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
        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chAndetStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAndetStartTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chAndetSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAndetSlutTid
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
        Public ReadOnly Property FakturaSatsBelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSatsBelob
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KoreTurMasterRow
            Get
                Return CType(Me.Rows(index),KoreTurMasterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KoreTurMasterRowChanging As KoreTurMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KoreTurMasterRowChanged As KoreTurMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KoreTurMasterRowDeleting As KoreTurMasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KoreTurMasterRowDeleted As KoreTurMasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddKoreTurMasterRow(ByVal row As KoreTurMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddKoreTurMasterRow( _
                    ByVal TimeStamp() As Byte,  _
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
                    ByVal FakturaSats As Integer,  _
                    ByVal Distance As Decimal,  _
                    ByVal RekvirentIdent As Long,  _
                    ByVal ManualChanged As Boolean,  _
                    ByVal VognNummer As String,  _
                    ByVal KoreUger As Integer,  _
                    ByVal Vogn As Integer,  _
                    ByVal Chauffor As Integer,  _
                    ByVal Vagt As Long,  _
                    ByVal ChaufforPrisKode As Integer,  _
                    ByVal ChaufforSats As Integer,  _
                    ByVal ChaufforFastPris As Decimal,  _
                    ByVal chDistance As Decimal,  _
                    ByVal chPris As Decimal,  _
                    ByVal chPrisType As Integer,  _
                    ByVal chFlex As Decimal,  _
                    ByVal chFlexBrugerBetaling As Decimal,  _
                    ByVal chStartTid As String,  _
                    ByVal chSlutTid As String,  _
                    ByVal chTidType As Integer,  _
                    ByVal BeregnetTid As Decimal,  _
                    ByVal chAndetStartTid As String,  _
                    ByVal chAndetSlutTid As String,  _
                    ByVal chAfregning As Decimal,  _
                    ByVal Omsatning As Decimal,  _
                    ByVal FakturaSatsBelob As Decimal) As KoreTurMasterRow
            Dim rowKoreTurMasterRow As KoreTurMasterRow = CType(Me.NewRow,KoreTurMasterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TimeStamp, Dato, NU, KorselIdent, MasterKoreTurIdent, AutoType, AutoDato, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Bemarkning, Status, Pris, PrisKode, FakturaSats, Distance, RekvirentIdent, ManualChanged, VognNummer, KoreUger, Vogn, Chauffor, Vagt, ChaufforPrisKode, ChaufforSats, ChaufforFastPris, chDistance, chPris, chPrisType, chFlex, chFlexBrugerBetaling, chStartTid, chSlutTid, chTidType, BeregnetTid, chAndetStartTid, chAndetSlutTid, chAfregning, Omsatning, FakturaSatsBelob}
            rowKoreTurMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKoreTurMasterRow)
            Return rowKoreTurMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByKoreTurID(ByVal KoreTurID As Long) As KoreTurMasterRow
            Return CType(Me.Rows.Find(New Object() {KoreTurID}),KoreTurMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KoreTurMasterDataTable = CType(MyBase.Clone,KoreTurMasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KoreTurMasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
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
            Me.columnOmsatning = MyBase.Columns("Omsatning")
            Me.columnFakturaSatsBelob = MyBase.Columns("FakturaSatsBelob")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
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
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnOmsatning = New Global.System.Data.DataColumn("Omsatning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmsatning)
            Me.columnFakturaSatsBelob = New Global.System.Data.DataColumn("FakturaSatsBelob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSatsBelob)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
            Me.columnTimeStamp.ReadOnly = true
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
        
    End Class
    
End Class

Partial Public Class dsLocking
    Private tableKoreTurMaster As KoreTurMasterDataTable

    Private tableKoreTurLocked As KoreTurLockedDataTable

    Private tablePassagerMaster As PassagerMasterDataTable

    Private tablePassagerLocked As PassagerLockedDataTable

    Private tableOpenFares As OpenFaresDataTable

    Private tableOpenPassengers As OpenPassengersDataTable

    Private tablerecalcFare As recalcFareDataTable

    Private tablerecalcPassager As recalcPassagerDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsLocking = CType(MyBase.Clone,dsLocking)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKoreTurMaster = CType(MyBase.Tables("KoreTurMaster"),KoreTurMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKoreTurMaster) Is Nothing) Then
                Me.tableKoreTurMaster.InitVars
            End If
        End If
        Me.tableKoreTurLocked = CType(MyBase.Tables("KoreTurLocked"),KoreTurLockedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKoreTurLocked) Is Nothing) Then
                Me.tableKoreTurLocked.InitVars
            End If
        End If
        Me.tablePassagerMaster = CType(MyBase.Tables("PassagerMaster"),PassagerMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassagerMaster) Is Nothing) Then
                Me.tablePassagerMaster.InitVars
            End If
        End If
        Me.tablePassagerLocked = CType(MyBase.Tables("PassagerLocked"),PassagerLockedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassagerLocked) Is Nothing) Then
                Me.tablePassagerLocked.InitVars
            End If
        End If
        Me.tableOpenFares = CType(MyBase.Tables("OpenFares"),OpenFaresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpenFares) Is Nothing) Then
                Me.tableOpenFares.InitVars
            End If
        End If
        Me.tableOpenPassengers = CType(MyBase.Tables("OpenPassengers"),OpenPassengersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpenPassengers) Is Nothing) Then
                Me.tableOpenPassengers.InitVars
            End If
        End If
        Me.tablerecalcFare = CType(MyBase.Tables("recalcFare"),recalcFareDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecalcFare) Is Nothing) Then
                Me.tablerecalcFare.InitVars
            End If
        End If
        Me.tablerecalcPassager = CType(MyBase.Tables("recalcPassager"),recalcPassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecalcPassager) Is Nothing) Then
                Me.tablerecalcPassager.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsLocking"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsLocking.xsd"
        Me.EnforceConstraints = true
        Me.tableKoreTurMaster = New KoreTurMasterDataTable()
        MyBase.Tables.Add(Me.tableKoreTurMaster)
        Me.tableKoreTurLocked = New KoreTurLockedDataTable()
        MyBase.Tables.Add(Me.tableKoreTurLocked)
        Me.tablePassagerMaster = New PassagerMasterDataTable()
        MyBase.Tables.Add(Me.tablePassagerMaster)
        Me.tablePassagerLocked = New PassagerLockedDataTable()
        MyBase.Tables.Add(Me.tablePassagerLocked)
        Me.tableOpenFares = New OpenFaresDataTable()
        MyBase.Tables.Add(Me.tableOpenFares)
        Me.tableOpenPassengers = New OpenPassengersDataTable()
        MyBase.Tables.Add(Me.tableOpenPassengers)
        Me.tablerecalcFare = New recalcFareDataTable()
        MyBase.Tables.Add(Me.tablerecalcFare)
        Me.tablerecalcPassager = New recalcPassagerDataTable()
        MyBase.Tables.Add(Me.tablerecalcPassager)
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

    Public Delegate Sub KoreTurMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As KoreTurMasterRowChangeEvent)

    Public Delegate Sub KoreTurLockedRowChangeEventHandler(ByVal sender As Object, ByVal e As KoreTurLockedRowChangeEvent)

    Public Delegate Sub PassagerLockedRowChangeEventHandler(ByVal sender As Object, ByVal e As PassagerLockedRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KoreTurMasterDataTable
        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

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

        Private columnOmsatning As Global.System.Data.DataColumn

        Private columnFakturaSatsBelob As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KoreTurMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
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

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KoreTurMasterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KoreTurMasterRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KoreTurLockedDataTable
        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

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

        Private columnOmsatning As Global.System.Data.DataColumn

        Private columnFakturaSatsBelob As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KoreTurLocked"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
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

        Public ReadOnly Property OmsatningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmsatning
            End Get
        End Property

        Public ReadOnly Property FakturaSatsBelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSatsBelob
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KoreTurLockedRow
            Get
                Return CType(Me.Rows(index),KoreTurLockedRow)
            End Get
        End Property

        Public Event KoreTurLockedRowChanging As KoreTurLockedRowChangeEventHandler

        Public Event KoreTurLockedRowChanged As KoreTurLockedRowChangeEventHandler

        Public Event KoreTurLockedRowDeleting As KoreTurLockedRowChangeEventHandler

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PassagerMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassagerMasterRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnMasterStartDato As Global.System.Data.DataColumn

        Private columnMasterSlutDato As Global.System.Data.DataColumn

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
            Me.TableName = "PassagerMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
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

        Public ReadOnly Property MasterStartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterStartDato
            End Get
        End Property

        Public ReadOnly Property MasterSlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSlutDato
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PassagerMasterRow
            Get
                Return CType(Me.Rows(index),PassagerMasterRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassagerMasterDataTable = CType(MyBase.Clone,PassagerMasterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassagerMasterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnMasterStartDato = MyBase.Columns("MasterStartDato")
            Me.columnMasterSlutDato = MyBase.Columns("MasterSlutDato")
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
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnKorselIdent = New Global.System.Data.DataColumn("KorselIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselIdent)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnMasterStartDato = New Global.System.Data.DataColumn("MasterStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStartDato)
            Me.columnMasterSlutDato = New Global.System.Data.DataColumn("MasterSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSlutDato)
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
            Me.columnTimeStamp.ReadOnly = true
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

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassagerMasterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassagerMasterRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PassagerLockedDataTable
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PassagerLockedRow
            Get
                Return CType(Me.Rows(index),PassagerLockedRow)
            End Get
        End Property

        Public Overloads Sub AddPassagerLockedRow(ByVal row As PassagerLockedRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassagerLockedDataTable = CType(MyBase.Clone,PassagerLockedDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassagerLockedDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnMasterStartDato = MyBase.Columns("MasterStartDato")
            Me.columnMasterSlutDato = MyBase.Columns("MasterSlutDato")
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
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnKorselIdent = New Global.System.Data.DataColumn("KorselIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselIdent)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnMasterStartDato = New Global.System.Data.DataColumn("MasterStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStartDato)
            Me.columnMasterSlutDato = New Global.System.Data.DataColumn("MasterSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSlutDato)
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
            Me.columnTimeStamp.ReadOnly = true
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

        Public Function NewPassagerLockedRow() As PassagerLockedRow
            Return CType(Me.NewRow,PassagerLockedRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassagerLockedRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassagerLockedRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OpenFaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of OpenFaresRow)

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterKoreTurIdent As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnAutoDato As Global.System.Data.DataColumn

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

        Private columnSamkorselKode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "OpenFares"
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

        Public ReadOnly Property SamkorselKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamkorselKode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OpenFaresRow
            Get
                Return CType(Me.Rows(index),OpenFaresRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OpenFaresDataTable = CType(MyBase.Clone,OpenFaresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OpenFaresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterKoreTurIdent = MyBase.Columns("MasterKoreTurIdent")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnAutoDato = MyBase.Columns("AutoDato")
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
            Me.columnSamkorselKode = MyBase.Columns("SamkorselKode")
        End Sub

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
            Me.columnKorselIdent = New Global.System.Data.DataColumn("KorselIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselIdent)
            Me.columnMasterKoreTurIdent = New Global.System.Data.DataColumn("MasterKoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterKoreTurIdent)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnAutoDato = New Global.System.Data.DataColumn("AutoDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDato)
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
            Me.columnSamkorselKode = New Global.System.Data.DataColumn("SamkorselKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamkorselKode)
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
            Me.columnManualChanged.AllowDBNull = false
            Me.columnVognNummer.MaxLength = 20
            Me.columnKoreUger.AllowDBNull = false
            Me.columnSamkorselKode.MaxLength = 3
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OpenFaresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OpenFaresRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OpenPassengersDataTable
        Inherits Global.System.Data.TypedTableBase(Of OpenPassengersRow)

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

        Private columnStatus As Global.System.Data.DataColumn

        Private columnSamkorselKode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "OpenPassengers"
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

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property SamkorselKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamkorselKode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OpenPassengersRow
            Get
                Return CType(Me.Rows(index),OpenPassengersRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OpenPassengersDataTable = CType(MyBase.Clone,OpenPassengersDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OpenPassengersDataTable()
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
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSamkorselKode = MyBase.Columns("SamkorselKode")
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
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnSamkorselKode = New Global.System.Data.DataColumn("SamkorselKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamkorselKode)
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
            Me.columnSamkorselKode.MaxLength = 3
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OpenPassengersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OpenPassengersRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class recalcFareDataTable
        Inherits Global.System.Data.TypedTableBase(Of recalcFareRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "recalcFare"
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

        Public ReadOnly Property AfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangSted
            End Get
        End Property

        Public ReadOnly Property AnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstTid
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As recalcFareRow
            Get
                Return CType(Me.Rows(index),recalcFareRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As recalcFareDataTable = CType(MyBase.Clone,recalcFareDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New recalcFareDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAnkomstSted.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New recalcFareRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(recalcFareRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class recalcPassagerDataTable
        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "recalcPassager"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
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

        Public ReadOnly Property AfgangstedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangsted
            End Get
        End Property

        Public ReadOnly Property AnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstTid
            End Get
        End Property

        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As recalcPassagerRow
            Get
                Return CType(Me.Rows(index),recalcPassagerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As recalcPassagerDataTable = CType(MyBase.Clone,recalcPassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New recalcPassagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAnkomstSted.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New recalcPassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(recalcPassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KoreTurMasterRow
        Public Property chSlutTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chSlutTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chSlutTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chSlutTidColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property chAndetStartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chAndetStartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAndetStartTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chAndetStartTidColumn) = value
            End Set
        End Property

        Public Property chAndetSlutTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chAndetSlutTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAndetSlutTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chAndetSlutTidColumn) = value
            End Set
        End Property

        Public Property chAfregning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chAfregningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAfregning' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chAfregningColumn) = value
            End Set
        End Property

        Public Property Omsatning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.OmsatningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omsatning' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.OmsatningColumn) = value
            End Set
        End Property

        Public Function IsDatoNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.DatoColumn)
        End Function

        Public Function IsKorselIdentNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.KorselIdentColumn)
        End Function

        Public Function IsAutoTypeNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.AutoTypeColumn)
        End Function

        Public Function IsAutoDatoNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.AutoDatoColumn)
        End Function

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.AfgangTidColumn)
        End Function

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.AnkomstTidColumn)
        End Function

        Public Function IsAfgangStedNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.AfgangStedColumn)
        End Function

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.AnkomstStedColumn)
        End Function

        Public Function IsBemarkningNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.BemarkningColumn)
        End Function

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.StatusColumn)
        End Function

        Public Function IsPrisNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.PrisColumn)
        End Function

        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.DistanceColumn)
        End Function

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.RekvirentIdentColumn)
        End Function

        Public Function IsVognNummerNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.VognNummerColumn)
        End Function

        Public Function IsVognNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.VognColumn)
        End Function

        Public Function IsChaufforNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.ChaufforColumn)
        End Function

        Public Function IsVagtNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.VagtColumn)
        End Function

        Public Function IsChaufforPrisKodeNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.ChaufforPrisKodeColumn)
        End Function

        Public Function IsChaufforSatsNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.ChaufforSatsColumn)
        End Function

        Public Function IsChaufforFastPrisNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.ChaufforFastPrisColumn)
        End Function

        Public Function IschDistanceNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chDistanceColumn)
        End Function

        Public Function IschPrisNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chPrisColumn)
        End Function

        Public Function IschPrisTypeNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chPrisTypeColumn)
        End Function

        Public Function IschFlexNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chFlexColumn)
        End Function

        Public Function IschFlexBrugerBetalingNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chFlexBrugerBetalingColumn)
        End Function

        Public Function IschStartTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chStartTidColumn)
        End Function

        Public Function IschSlutTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chSlutTidColumn)
        End Function

        Public Function IsBeregnetTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.BeregnetTidColumn)
        End Function

        Public Function IschAndetStartTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chAndetStartTidColumn)
        End Function

        Public Function IschAndetSlutTidNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chAndetSlutTidColumn)
        End Function

        Public Function IschAfregningNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.chAfregningColumn)
        End Function

        Public Function IsOmsatningNull() As Boolean
            Return Me.IsNull(Me.tableKoreTurMaster.OmsatningColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KoreTurLockedRow
        Inherits Global.System.Data.DataRow

        Private tableKoreTurLocked As KoreTurLockedDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoreTurLocked = CType(Me.Table,KoreTurLockedDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKoreTurLocked.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKoreTurLocked.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.DatoColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterKoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.MasterKoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterKoreTurIdent' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.MasterKoreTurIdentColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.AutoTypeColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.BemarkningColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.StatusColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.PrisColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.PrisKodeColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.FakturaSatsColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.DistanceColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property ManualChanged() As Boolean
            Get
                Return CType(Me(Me.tableKoreTurLocked.ManualChangedColumn),Boolean)
            End Get
            Set
                Me(Me.tableKoreTurLocked.ManualChangedColumn) = value
            End Set
        End Property

        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.VognNummerColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Return CType(Me(Me.tableKoreTurLocked.KoreUgerColumn),Integer)
            End Get
            Set
                Me(Me.tableKoreTurLocked.KoreUgerColumn) = value
            End Set
        End Property

        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.VognColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.ChaufforColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.VagtColumn) = value
            End Set
        End Property

        Public Property ChaufforPrisKode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.ChaufforPrisKodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforPrisKode' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.ChaufforPrisKodeColumn) = value
            End Set
        End Property

        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.ChaufforSatsColumn) = value
            End Set
        End Property

        Public Property ChaufforFastPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.ChaufforFastPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforFastPris' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.ChaufforFastPrisColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chDistanceColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chPrisColumn) = value
            End Set
        End Property

        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chPrisTypeColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chFlexColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property chStartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chStartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chStartTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chStartTidColumn) = value
            End Set
        End Property

        Public Property chSlutTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chSlutTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chSlutTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chSlutTidColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property chAndetStartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chAndetStartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAndetStartTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chAndetStartTidColumn) = value
            End Set
        End Property

        Public Property chAndetSlutTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chAndetSlutTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAndetSlutTid' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chAndetSlutTidColumn) = value
            End Set
        End Property

        Public Property chAfregning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.chAfregningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAfregning' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.chAfregningColumn) = value
            End Set
        End Property

        Public Property Omsatning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.OmsatningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omsatning' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.OmsatningColumn) = value
            End Set
        End Property

        Public Property FakturaSatsBelob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurLocked.FakturaSatsBelobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSatsBelob' in table 'KoreTurLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurLocked.FakturaSatsBelobColumn) = value
            End Set
        End Property

        Public Sub SetNUNull()
            Me(Me.tableKoreTurLocked.NUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKorselIdentNull()
            Me(Me.tableKoreTurLocked.KorselIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMasterKoreTurIdentNull()
            Me(Me.tableKoreTurLocked.MasterKoreTurIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoTypeNull()
            Me(Me.tableKoreTurLocked.AutoTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoDatoNull()
            Me(Me.tableKoreTurLocked.AutoDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangTidNull()
            Me(Me.tableKoreTurLocked.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangStedNull()
            Me(Me.tableKoreTurLocked.AfgangStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstStedNull()
            Me(Me.tableKoreTurLocked.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBemarkningNull()
            Me(Me.tableKoreTurLocked.BemarkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetPrisNull()
            Me(Me.tableKoreTurLocked.PrisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDistanceNull()
            Me(Me.tableKoreTurLocked.DistanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognNummerNull()
            Me(Me.tableKoreTurLocked.VognNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognNull()
            Me(Me.tableKoreTurLocked.VognColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChaufforNull()
            Me(Me.tableKoreTurLocked.ChaufforColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVagtNull()
            Me(Me.tableKoreTurLocked.VagtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchDistanceNull()
            Me(Me.tableKoreTurLocked.chDistanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchPrisNull()
            Me(Me.tableKoreTurLocked.chPrisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchPrisTypeNull()
            Me(Me.tableKoreTurLocked.chPrisTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchFlexNull()
            Me(Me.tableKoreTurLocked.chFlexColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchFlexBrugerBetalingNull()
            Me(Me.tableKoreTurLocked.chFlexBrugerBetalingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchStartTidNull()
            Me(Me.tableKoreTurLocked.chStartTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchSlutTidNull()
            Me(Me.tableKoreTurLocked.chSlutTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBeregnetTidNull()
            Me(Me.tableKoreTurLocked.BeregnetTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAndetStartTidNull()
            Me(Me.tableKoreTurLocked.chAndetStartTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAndetSlutTidNull()
            Me(Me.tableKoreTurLocked.chAndetSlutTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAfregningNull()
            Me(Me.tableKoreTurLocked.chAfregningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOmsatningNull()
            Me(Me.tableKoreTurLocked.OmsatningColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PassagerMasterRow
        Inherits Global.System.Data.DataRow

        Private tablePassagerMaster As PassagerMasterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassagerMaster = CType(Me.Table,PassagerMasterDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePassagerMaster.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePassagerMaster.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tablePassagerMaster.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tablePassagerMaster.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.MasterSlutDatoColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.KoreUgerColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerMaster.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'PassagerMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerMaster.KundeNavnColumn) = value
            End Set
        End Property

        Public Function IsKorselIdentNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.KorselIdentColumn)
        End Function

        Public Function IsMasterStartDatoNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.MasterStartDatoColumn)
        End Function

        Public Function IsMasterSlutDatoNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.MasterSlutDatoColumn)
        End Function

        Public Function IsDatoNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.DatoColumn)
        End Function

        Public Function IsAutoTypeNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AutoTypeColumn)
        End Function

        Public Function IsAutoDatoNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AutoDatoColumn)
        End Function

        Public Function IsKoreUgerNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.KoreUgerColumn)
        End Function

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.RekvirentIdentColumn)
        End Function

        Public Function IsKundeIdentNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.KundeIdentColumn)
        End Function

        Public Function IsAntalPassagererNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AntalPassagererColumn)
        End Function

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.StatusColumn)
        End Function

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AfgangTidColumn)
        End Function

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AnkomstTidColumn)
        End Function

        Public Function IsAfgangstedNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AfgangstedColumn)
        End Function

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.AnkomstStedColumn)
        End Function

        Public Function IsBemærkningNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.BemærkningColumn)
        End Function

        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.DistanceColumn)
        End Function

        Public Function IsPrisNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.PrisColumn)
        End Function

        Public Function IsGruppeNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.GruppeColumn)
        End Function

        Public Function IsBagageNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.BagageColumn)
        End Function

        Public Function IsKundeNummerNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.KundeNummerColumn)
        End Function

        Public Function IsKundeNavnNull() As Boolean
            Return Me.IsNull(Me.tablePassagerMaster.KundeNavnColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PassagerLockedRow
        Inherits Global.System.Data.DataRow

        Private tablePassagerLocked As PassagerLockedDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassagerLocked = CType(Me.Table,PassagerLockedDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePassagerLocked.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePassagerLocked.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tablePassagerLocked.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tablePassagerLocked.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.MasterSlutDatoColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.KoreUgerColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassagerLocked.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'PassagerLocked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassagerLocked.KundeNavnColumn) = value
            End Set
        End Property

        Public Sub SetKorselIdentNull()
            Me(Me.tablePassagerLocked.KorselIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMasterStartDatoNull()
            Me(Me.tablePassagerLocked.MasterStartDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMasterSlutDatoNull()
            Me(Me.tablePassagerLocked.MasterSlutDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoTypeNull()
            Me(Me.tablePassagerLocked.AutoTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoDatoNull()
            Me(Me.tablePassagerLocked.AutoDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKoreUgerNull()
            Me(Me.tablePassagerLocked.KoreUgerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRekvirentIdentNull()
            Me(Me.tablePassagerLocked.RekvirentIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKundeIdentNull()
            Me(Me.tablePassagerLocked.KundeIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAntalPassagererNull()
            Me(Me.tablePassagerLocked.AntalPassagererColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangTidNull()
            Me(Me.tablePassagerLocked.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangstedNull()
            Me(Me.tablePassagerLocked.AfgangstedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstStedNull()
            Me(Me.tablePassagerLocked.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBemærkningNull()
            Me(Me.tablePassagerLocked.BemærkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDistanceNull()
            Me(Me.tablePassagerLocked.DistanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetPrisNull()
            Me(Me.tablePassagerLocked.PrisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetGruppeNull()
            Me(Me.tablePassagerLocked.GruppeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBagageNull()
            Me(Me.tablePassagerLocked.BagageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKundeNummerNull()
            Me(Me.tablePassagerLocked.KundeNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKundeNavnNull()
            Me(Me.tablePassagerLocked.KundeNavnColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OpenFaresRow
        Inherits Global.System.Data.DataRow

        Private tableOpenFares As OpenFaresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpenFares = CType(Me.Table,OpenFaresDataTable)
        End Sub

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.BemarkningColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableOpenFares.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableOpenFares.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.DatoColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.VagtColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.KorselIdentColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.AutoTypeColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.StatusColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.PrisColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.PrisKodeColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.DistanceColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.VognNummerColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Return CType(Me(Me.tableOpenFares.KoreUgerColumn),Integer)
            End Get
            Set
                Me(Me.tableOpenFares.KoreUgerColumn) = value
            End Set
        End Property

        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.VognColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.ChaufforColumn) = value
            End Set
        End Property

        Public Property SamkorselKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenFares.SamkorselKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamkorselKode' in table 'OpenFares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenFares.SamkorselKodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OpenPassengersRow
        Inherits Global.System.Data.DataRow

        Private tableOpenPassengers As OpenPassengersDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpenPassengers = CType(Me.Table,OpenPassengersDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableOpenPassengers.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableOpenPassengers.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableOpenPassengers.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableOpenPassengers.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.KoreUgerColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.KundeNavnColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.StatusColumn) = value
            End Set
        End Property

        Public Property SamkorselKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpenPassengers.SamkorselKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamkorselKode' in table 'OpenPassengers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpenPassengers.SamkorselKodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class recalcFareRow
        Inherits Global.System.Data.DataRow

        Private tablerecalcFare As recalcFareDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecalcFare = CType(Me.Table,recalcFareDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tablerecalcFare.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tablerecalcFare.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcFare.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'recalcFare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcFare.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcFare.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'recalcFare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcFare.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcFare.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'recalcFare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcFare.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcFare.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'recalcFare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcFare.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerecalcFare.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'recalcFare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcFare.StatusColumn) = value
            End Set
        End Property

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tablerecalcFare.AfgangTidColumn)
        End Function

        Public Sub SetAfgangTidNull()
            Me(Me.tablerecalcFare.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tablerecalcFare.AnkomstTidColumn)
        End Function

        Public Sub SetAnkomstTidNull()
            Me(Me.tablerecalcFare.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class recalcPassagerRow
        Inherits Global.System.Data.DataRow

        Private tablerecalcPassager As recalcPassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecalcPassager = CType(Me.Table,recalcPassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablerecalcPassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablerecalcPassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerecalcPassager.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'recalcPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcPassager.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcPassager.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'recalcPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcPassager.AfgangTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcPassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'recalcPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcPassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcPassager.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'recalcPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcPassager.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecalcPassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'recalcPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecalcPassager.AnkomstStedColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KoreTurMasterRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KoreTurMasterRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KoreTurMasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KoreTurLockedRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KoreTurLockedRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KoreTurLockedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PassagerLockedRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PassagerLockedRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PassagerLockedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
