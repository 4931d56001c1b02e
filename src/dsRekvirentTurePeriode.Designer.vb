Option Strict Off
Option Explicit On

Partial Public Class dsRekvirentTurePeriode
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PeriodeTureBilagDataTable
        Inherits Global.System.Data.TypedTableBase(Of PeriodeTureBilagRow)
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnchDistance As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnKoreTurID As Global.System.Data.DataColumn
        
        Private columnKoreTurIdent As Global.System.Data.DataColumn
        
        Private columnKundeNavn As Global.System.Data.DataColumn
        
        Private columnKundeAfgangsted As Global.System.Data.DataColumn
        
        Private columnKundeAnkomststed As Global.System.Data.DataColumn
        
        Private columnturStatus As Global.System.Data.DataColumn
        
        Private columnPris As Global.System.Data.DataColumn
        
        Private columnPrisKode As Global.System.Data.DataColumn
        
        Private columnFakturaSats As Global.System.Data.DataColumn
        
        Private columnchPris As Global.System.Data.DataColumn
        
        Private columnchFlex As Global.System.Data.DataColumn
        
        Private columnchPrisType As Global.System.Data.DataColumn
        
        Private columnAfgangTid As Global.System.Data.DataColumn
        
        Private columnAnkomstTid As Global.System.Data.DataColumn
        
        Private columnSamKorsel As Global.System.Data.DataColumn
        
        Private columnBemærkning As Global.System.Data.DataColumn
        
        Private columnBagage As Global.System.Data.DataColumn
        
        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property chFlexBrugerBetalingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlexBrugerBetaling
            End Get
        End Property
        
        Private columnBeregnetTid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property
        
        Private columnPassStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PassStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassStatus
            End Get
        End Property
        
        Private columnKoreplanStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreplanStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreplanStatus
            End Get
        End Property
        
        Private columnVogn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property
        
        Private columnChauffor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChaufforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChauffor
            End Get
        End Property
        
        Private columnDato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property
        
        Private columnAfgangsted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AfgangstedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangsted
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PeriodeTureBilagRow
            Get
                Return CType(Me.Rows(index),PeriodeTureBilagRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PeriodeTureBilagRowChanging As PeriodeTureBilagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PeriodeTureBilagRowChanged As PeriodeTureBilagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PeriodeTureBilagRowDeleting As PeriodeTureBilagRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PeriodeTureBilagRowDeleted As PeriodeTureBilagRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddPeriodeTureBilagRow(ByVal row As PeriodeTureBilagRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddPeriodeTureBilagRow(  _
                    ByVal AnkomstSted As String,  _
                    ByVal chDistance As Decimal,  _
                    ByVal Status As String,  _
                    ByVal KoreTurID As Long,  _
                    ByVal KoreTurIdent As Long,  _
                    ByVal KundeNavn As String,  _
                    ByVal KundeAfgangsted As String,  _
                    ByVal KundeAnkomststed As String,  _
                    ByVal turStatus As String,  _
                    ByVal Pris As Decimal,  _
                    ByVal PrisKode As Integer,  _
                    ByVal FakturaSats As Integer,  _
                    ByVal chPris As Decimal,  _
                    ByVal chFlex As Decimal,  _
                    ByVal chPrisType As String,  _
                    ByVal AfgangTid As String,  _
                    ByVal AnkomstTid As String,  _
                    ByVal SamKorsel As Integer,  _
                    ByVal Bemærkning As String,  _
                    ByVal Bagage As String,  _
                    ByVal chFlexBrugerBetaling As Decimal,  _
                    ByVal BeregnetTid As Decimal,  _
                    ByVal PassStatus As Integer,  _
                    ByVal KoreplanStatus As Integer,  _
                    ByVal Vogn As String,  _
                    ByVal Chauffor As String,  _
                    ByVal Dato As Date,  _
                    ByVal Afgangsted As String) As PeriodeTureBilagRow
            Dim rowPeriodeTureBilagRow As PeriodeTureBilagRow = CType(Me.NewRow,PeriodeTureBilagRow)
            Dim columnValuesArray() As Object = New Object() {AnkomstSted, chDistance, Status, KoreTurID, KoreTurIdent, KundeNavn, KundeAfgangsted, KundeAnkomststed, turStatus, Pris, PrisKode, FakturaSats, chPris, chFlex, chPrisType, AfgangTid, AnkomstTid, SamKorsel, Bemærkning, Bagage, chFlexBrugerBetaling, BeregnetTid, PassStatus, KoreplanStatus, Vogn, Chauffor, Dato, Afgangsted}
            rowPeriodeTureBilagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPeriodeTureBilagRow)
            Return rowPeriodeTureBilagRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PeriodeTureBilagDataTable = CType(MyBase.Clone,PeriodeTureBilagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PeriodeTureBilagDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnKundeAfgangsted = MyBase.Columns("KundeAfgangsted")
            Me.columnKundeAnkomststed = MyBase.Columns("KundeAnkomststed")
            Me.columnturStatus = MyBase.Columns("turStatus")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnSamKorsel = MyBase.Columns("SamKorsel")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnPassStatus = MyBase.Columns("PassStatus")
            Me.columnKoreplanStatus = MyBase.Columns("KoreplanStatus")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChauffor = MyBase.Columns("Chauffor")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnchDistance = New Global.System.Data.DataColumn("chDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchDistance)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnKundeAfgangsted = New Global.System.Data.DataColumn("KundeAfgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeAfgangsted)
            Me.columnKundeAnkomststed = New Global.System.Data.DataColumn("KundeAnkomststed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeAnkomststed)
            Me.columnturStatus = New Global.System.Data.DataColumn("turStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturStatus)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.columnchPris = New Global.System.Data.DataColumn("chPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPris)
            Me.columnchFlex = New Global.System.Data.DataColumn("chFlex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlex)
            Me.columnchPrisType = New Global.System.Data.DataColumn("chPrisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisType)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnSamKorsel = New Global.System.Data.DataColumn("SamKorsel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamKorsel)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnchFlexBrugerBetaling = New Global.System.Data.DataColumn("chFlexBrugerBetaling", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlexBrugerBetaling)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnPassStatus = New Global.System.Data.DataColumn("PassStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassStatus)
            Me.columnKoreplanStatus = New Global.System.Data.DataColumn("KoreplanStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreplanStatus)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChauffor = New Global.System.Data.DataColumn("Chauffor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChauffor)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnStatus.MaxLength = 10
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKundeNavn.MaxLength = 50
            Me.columnKundeAfgangsted.MaxLength = 50
            Me.columnKundeAnkomststed.MaxLength = 50
            Me.columnturStatus.MaxLength = 6
            Me.columnchPrisType.MaxLength = 32
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnBemærkning.MaxLength = 256
            Me.columnBagage.MaxLength = 24
            Me.columnVogn.MaxLength = 50
            Me.columnChauffor.MaxLength = 50
            Me.columnAfgangsted.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewPeriodeTureBilagRow() As PeriodeTureBilagRow
            Return CType(Me.NewRow,PeriodeTureBilagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PeriodeTureBilagRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PeriodeTureBilagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PeriodeTureBilagRowChanged(Me, New PeriodeTureBilagRowChangeEvent(CType(e.Row,PeriodeTureBilagRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PeriodeTureBilagRowChanging(Me, New PeriodeTureBilagRowChangeEvent(CType(e.Row,PeriodeTureBilagRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PeriodeTureBilagRowDeleted(Me, New PeriodeTureBilagRowChangeEvent(CType(e.Row,PeriodeTureBilagRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PeriodeTureBilagRowDeleting(Me, New PeriodeTureBilagRowChangeEvent(CType(e.Row,PeriodeTureBilagRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovePeriodeTureBilagRow(ByVal row As PeriodeTureBilagRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRekvirentTurePeriode = New dsRekvirentTurePeriode()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PeriodeTureBilagDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class

Partial Public Class dsRekvirentTurePeriode
    Private tablePeriodeTureBilag As PeriodeTureBilagDataTable

    Private tablePeriodeTureBilag1 As PeriodeTureBilag1DataTable

    Private tableBilagPeriodePassager As BilagPeriodePassagerDataTable

    Private tablePeriodeTure As PeriodeTureDataTable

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
    Public ReadOnly Property PeriodeTureBilag() As PeriodeTureBilagDataTable
        Get
            Return Me.tablePeriodeTureBilag
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BilagPeriodePassager() As BilagPeriodePassagerDataTable
        Get
            Return Me.tableBilagPeriodePassager
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRekvirentTurePeriode = CType(MyBase.Clone,dsRekvirentTurePeriode)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePeriodeTureBilag = CType(MyBase.Tables("PeriodeTureBilag"),PeriodeTureBilagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeriodeTureBilag) Is Nothing) Then
                Me.tablePeriodeTureBilag.InitVars
            End If
        End If
        Me.tablePeriodeTureBilag1 = CType(MyBase.Tables("PeriodeTureBilag1"),PeriodeTureBilag1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeriodeTureBilag1) Is Nothing) Then
                Me.tablePeriodeTureBilag1.InitVars
            End If
        End If
        Me.tableBilagPeriodePassager = CType(MyBase.Tables("BilagPeriodePassager"),BilagPeriodePassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilagPeriodePassager) Is Nothing) Then
                Me.tableBilagPeriodePassager.InitVars
            End If
        End If
        Me.tablePeriodeTure = CType(MyBase.Tables("PeriodeTure"),PeriodeTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeriodeTure) Is Nothing) Then
                Me.tablePeriodeTure.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsRekvirentTurePeriode"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRekvirentTurePeriode.xsd"
        Me.EnforceConstraints = true
        Me.tablePeriodeTureBilag = New PeriodeTureBilagDataTable()
        MyBase.Tables.Add(Me.tablePeriodeTureBilag)
        Me.tablePeriodeTureBilag1 = New PeriodeTureBilag1DataTable()
        MyBase.Tables.Add(Me.tablePeriodeTureBilag1)
        Me.tableBilagPeriodePassager = New BilagPeriodePassagerDataTable()
        MyBase.Tables.Add(Me.tableBilagPeriodePassager)
        Me.tablePeriodeTure = New PeriodeTureDataTable()
        MyBase.Tables.Add(Me.tablePeriodeTure)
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

    Public Delegate Sub PeriodeTureBilagRowChangeEventHandler(ByVal sender As Object, ByVal e As PeriodeTureBilagRowChangeEvent)

    Public Delegate Sub PeriodeTureBilag1RowChangeEventHandler(ByVal sender As Object, ByVal e As PeriodeTureBilag1RowChangeEvent)

    Public Delegate Sub BilagPeriodePassagerRowChangeEventHandler(ByVal sender As Object, ByVal e As BilagPeriodePassagerRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PeriodeTureBilagDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "PeriodeTureBilag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
            End Get
        End Property

        Public ReadOnly Property chDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchDistance
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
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

        Public ReadOnly Property chPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPris
            End Get
        End Property

        Public ReadOnly Property chFlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlex
            End Get
        End Property

        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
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

        Public ReadOnly Property SamKorselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamKorsel
            End Get
        End Property

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PeriodeTureBilag1DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "PeriodeTureBilag1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property chDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchDistance
            End Get
        End Property

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property FakturaSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSats
            End Get
        End Property

        Public ReadOnly Property chPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPris
            End Get
        End Property

        Public ReadOnly Property chFlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlex
            End Get
        End Property

        Public ReadOnly Property SamKorselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamKorsel
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property ChaufforSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforSats
            End Get
        End Property

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property ChaufforPrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforPrisKode
            End Get
        End Property

        Public ReadOnly Property calcChaufforPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalcChaufforPris
            End Get
        End Property

        Public ReadOnly Property KmProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmProvision
            End Get
        End Property

        Public ReadOnly Property ProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvision
            End Get
        End Property

        Public ReadOnly Property calcFakturaPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalcFakturaPris
            End Get
        End Property

        Public ReadOnly Property chFlexBrugerBetalingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlexBrugerBetaling
            End Get
        End Property

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PeriodeTureBilag1Row
            Get
                Return CType(Me.Rows(index),PeriodeTureBilag1Row)
            End Get
        End Property

        Public Event PeriodeTureBilag1RowChanging As PeriodeTureBilag1RowChangeEventHandler

        Public Event PeriodeTureBilag1RowChanged As PeriodeTureBilag1RowChangeEventHandler

        Public Event PeriodeTureBilag1RowDeleting As PeriodeTureBilag1RowChangeEventHandler

        Public Event PeriodeTureBilag1RowDeleted As PeriodeTureBilag1RowChangeEventHandler

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PeriodeTureBilag1DataTable = CType(MyBase.Clone,PeriodeTureBilag1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PeriodeTureBilag1DataTable()
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PeriodeTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of PeriodeTureRow)

        Private columnDato As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnchDistance As Global.System.Data.DataColumn

        Private columnchPris As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Private columnchFlex As Global.System.Data.DataColumn

        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Private columnSatstype As Global.System.Data.DataColumn

        Private columnSatsTypeID As Global.System.Data.DataColumn

        Private columnPrisKodeID As Global.System.Data.DataColumn

        Private columnBeregnetTid As Global.System.Data.DataColumn

        Private columnSatsBelob As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PeriodeTure"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public ReadOnly Property SatstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatstype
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

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property SatsBelobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsBelob
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PeriodeTureRow
            Get
                Return CType(Me.Rows(index),PeriodeTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PeriodeTureDataTable = CType(MyBase.Clone,PeriodeTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PeriodeTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnSatstype = MyBase.Columns("Satstype")
            Me.columnSatsTypeID = MyBase.Columns("SatsTypeID")
            Me.columnPrisKodeID = MyBase.Columns("PrisKodeID")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnSatsBelob = MyBase.Columns("SatsBelob")
            Me.columnPris = MyBase.Columns("Pris")
        End Sub

        Private Sub InitClass()
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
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
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
            Me.columnSatsTypeID = New Global.System.Data.DataColumn("SatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeID)
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnSatsBelob = New Global.System.Data.DataColumn("SatsBelob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsBelob)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnPrisKode.MaxLength = 50
            Me.columnSatstype.MaxLength = 64
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PeriodeTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PeriodeTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PeriodeTureBilagRow
        Inherits Global.System.Data.DataRow

        Private tablePeriodeTureBilag As PeriodeTureBilagDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePeriodeTureBilag = CType(Me.Table,PeriodeTureBilagDataTable)
        End Sub

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.chDistanceColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.StatusColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.KoreTurIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurID' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.KoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurIdent' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.KundeNavnColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.PrisColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.PrisKodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.PrisKodeColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.FakturaSatsColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.chPrisColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.chFlexColumn) = value
            End Set
        End Property

        Public Property chPrisType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.chPrisTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.chPrisTypeColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.BemærkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.BagageColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.VognColumn) = value
            End Set
        End Property

        Public Property Chauffor() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.ChaufforColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.ChaufforColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.DatoColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'PeriodeTureBilag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag.AfgangstedColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PeriodeTureBilag1Row
        Inherits Global.System.Data.DataRow

        Private tablePeriodeTureBilag1 As PeriodeTureBilag1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePeriodeTureBilag1 = CType(Me.Table,PeriodeTureBilag1DataTable)
        End Sub

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.chDistanceColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tablePeriodeTureBilag1.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.FakturaSatsColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.chPrisColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.chFlexColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.DatoColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.ChaufforSatsColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property KmProvision() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.KmProvisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KmProvision' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.KmProvisionColumn) = value
            End Set
        End Property

        Public Property Provision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.ProvisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provision' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.ProvisionColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.PrisKodeColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTureBilag1.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'PeriodeTureBilag1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTureBilag1.RekvirentIdentColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BilagPeriodePassagerRow
        Inherits Global.System.Data.DataRow

        Private tableBilagPeriodePassager As BilagPeriodePassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBilagPeriodePassager = CType(Me.Table,BilagPeriodePassagerDataTable)
        End Sub

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.KundeNavnColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.PrisColumn) = value
            End Set
        End Property

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableBilagPeriodePassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.KundeNummerColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.DatoColumn) = value
            End Set
        End Property

        Public Property KommuneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.KommuneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KommuneNr' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.KommuneNrColumn) = value
            End Set
        End Property

        Public Property Opdeling() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilagPeriodePassager.OpdelingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opdeling' in table 'BilagPeriodePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilagPeriodePassager.OpdelingColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PeriodeTureRow

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PeriodeTureBilagRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PeriodeTureBilagRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PeriodeTureBilagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PeriodeTureBilag1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PeriodeTureBilag1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PeriodeTureBilag1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class BilagPeriodePassagerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BilagPeriodePassagerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BilagPeriodePassagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
