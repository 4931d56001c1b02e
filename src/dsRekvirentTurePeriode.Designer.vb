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
