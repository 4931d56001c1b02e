Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRekvirentTurePeriode
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PeriodeTureBilag1DataTable
        Inherits Global.System.Data.TypedTableBase(Of PeriodeTureBilag1Row)
        
        Private columnAfgangSted As Global.System.Data.DataColumn
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnchDistance As Global.System.Data.DataColumn
        
        Private columnKoreTurID As Global.System.Data.DataColumn
        
        Private columnturStatus As Global.System.Data.DataColumn
        
        Private columnFakturaSats As Global.System.Data.DataColumn
        
        Private columnchPris As Global.System.Data.DataColumn
        
        Private columnchFlex As Global.System.Data.DataColumn
        
        Private columnSamKorsel As Global.System.Data.DataColumn
        
        Private columnAktuelDato As Global.System.Data.DataColumn
        
        Private columnPriskodeTekst As Global.System.Data.DataColumn
        
        Private columnFakturaSatsTypeTekst As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnFakturaEnhedsPris As Global.System.Data.DataColumn
        
        Private columnChaufforNavn As Global.System.Data.DataColumn
        
        Private columnChaufforAfregningTypeTekst As Global.System.Data.DataColumn
        
        Private columnchKontantType As Global.System.Data.DataColumn
        
        Private columnChaufforEnhedsPris As Global.System.Data.DataColumn
        
        Private columnChaufforAntalEnheder As Global.System.Data.DataColumn
        
        Private columnVogn As Global.System.Data.DataColumn
        
        Private columnTurStatusKode As Global.System.Data.DataColumn
        
        Private columnChaufforSats As Global.System.Data.DataColumn
        
        Private columnBeregnetTid As Global.System.Data.DataColumn
        
        Private columnChaufforPrisKode As Global.System.Data.DataColumn
        
        Private columncalcChaufforPris As Global.System.Data.DataColumn
        
        Private columnKmProvision As Global.System.Data.DataColumn
        
        Private columnChaufforProvisionPct As Global.System.Data.DataColumn
        
        Private columnProvision As Global.System.Data.DataColumn
        
        Private columncalcFakturaPris As Global.System.Data.DataColumn
        
        Private columnFakturaAntalEnheder As Global.System.Data.DataColumn
        
        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn
        
        Private columnPrisKode As Global.System.Data.DataColumn
        
        Private columnRekvirentIdent As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnturStatus = MyBase.Columns("turStatus")
            Me.columnFakturaSats = MyBase.Columns("FakturaSats")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnSamKorsel = MyBase.Columns("SamKorsel")
            Me.columnAktuelDato = MyBase.Columns("AktuelDato")
            Me.columnPriskodeTekst = MyBase.Columns("PriskodeTekst")
            Me.columnFakturaSatsTypeTekst = MyBase.Columns("FakturaSatsTypeTekst")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnFakturaEnhedsPris = MyBase.Columns("FakturaEnhedsPris")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnChaufforAfregningTypeTekst = MyBase.Columns("ChaufforAfregningTypeTekst")
            Me.columnchKontantType = MyBase.Columns("chKontantType")
            Me.columnChaufforEnhedsPris = MyBase.Columns("ChaufforEnhedsPris")
            Me.columnChaufforAntalEnheder = MyBase.Columns("ChaufforAntalEnheder")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnTurStatusKode = MyBase.Columns("TurStatusKode")
            Me.columnChaufforSats = MyBase.Columns("ChaufforSats")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnChaufforPrisKode = MyBase.Columns("ChaufforPrisKode")
            Me.columncalcChaufforPris = MyBase.Columns("calcChaufforPris")
            Me.columnKmProvision = MyBase.Columns("KmProvision")
            Me.columnChaufforProvisionPct = MyBase.Columns("ChaufforProvisionPct")
            Me.columnProvision = MyBase.Columns("Provision")
            Me.columncalcFakturaPris = MyBase.Columns("calcFakturaPris")
            Me.columnFakturaAntalEnheder = MyBase.Columns("FakturaAntalEnheder")
            Me.columnchFlexBrugerBetaling = MyBase.Columns("chFlexBrugerBetaling")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnchDistance = New Global.System.Data.DataColumn("chDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchDistance)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnturStatus = New Global.System.Data.DataColumn("turStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturStatus)
            Me.columnFakturaSats = New Global.System.Data.DataColumn("FakturaSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSats)
            Me.columnchPris = New Global.System.Data.DataColumn("chPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPris)
            Me.columnchFlex = New Global.System.Data.DataColumn("chFlex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlex)
            Me.columnSamKorsel = New Global.System.Data.DataColumn("SamKorsel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamKorsel)
            Me.columnAktuelDato = New Global.System.Data.DataColumn("AktuelDato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktuelDato)
            Me.columnPriskodeTekst = New Global.System.Data.DataColumn("PriskodeTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriskodeTekst)
            Me.columnFakturaSatsTypeTekst = New Global.System.Data.DataColumn("FakturaSatsTypeTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaSatsTypeTekst)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnFakturaEnhedsPris = New Global.System.Data.DataColumn("FakturaEnhedsPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaEnhedsPris)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnChaufforAfregningTypeTekst = New Global.System.Data.DataColumn("ChaufforAfregningTypeTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforAfregningTypeTekst)
            Me.columnchKontantType = New Global.System.Data.DataColumn("chKontantType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchKontantType)
            Me.columnChaufforEnhedsPris = New Global.System.Data.DataColumn("ChaufforEnhedsPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforEnhedsPris)
            Me.columnChaufforAntalEnheder = New Global.System.Data.DataColumn("ChaufforAntalEnheder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforAntalEnheder)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnTurStatusKode = New Global.System.Data.DataColumn("TurStatusKode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurStatusKode)
            Me.columnChaufforSats = New Global.System.Data.DataColumn("ChaufforSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforSats)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnChaufforPrisKode = New Global.System.Data.DataColumn("ChaufforPrisKode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforPrisKode)
            Me.columncalcChaufforPris = New Global.System.Data.DataColumn("calcChaufforPris", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalcChaufforPris)
            Me.columnKmProvision = New Global.System.Data.DataColumn("KmProvision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmProvision)
            Me.columnChaufforProvisionPct = New Global.System.Data.DataColumn("ChaufforProvisionPct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforProvisionPct)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columncalcFakturaPris = New Global.System.Data.DataColumn("calcFakturaPris", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalcFakturaPris)
            Me.columnFakturaAntalEnheder = New Global.System.Data.DataColumn("FakturaAntalEnheder", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaAntalEnheder)
            Me.columnchFlexBrugerBetaling = New Global.System.Data.DataColumn("chFlexBrugerBetaling", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlexBrugerBetaling)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
            Me.columnturStatus.ReadOnly = true
            Me.columnturStatus.MaxLength = 6
            Me.columnFakturaSats.ReadOnly = true
            Me.columnchPris.ReadOnly = true
            Me.columnchFlex.ReadOnly = true
            Me.columnSamKorsel.ReadOnly = true
            Me.columnAktuelDato.ReadOnly = true
            Me.columnAktuelDato.MaxLength = 30
            Me.columnPriskodeTekst.MaxLength = 50
            Me.columnFakturaSatsTypeTekst.MaxLength = 64
            Me.columnFakturaEnhedsPris.ReadOnly = true
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnChaufforAfregningTypeTekst.MaxLength = 32
            Me.columnchKontantType.MaxLength = 32
            Me.columnChaufforEnhedsPris.ReadOnly = true
            Me.columnChaufforAntalEnheder.ReadOnly = true
            Me.columnVogn.MaxLength = 30
            Me.columncalcChaufforPris.ReadOnly = true
            Me.columnChaufforProvisionPct.ReadOnly = true
            Me.columncalcFakturaPris.ReadOnly = true
            Me.columnFakturaAntalEnheder.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewPeriodeTureBilag1Row() As PeriodeTureBilag1Row
            Return CType(Me.NewRow,PeriodeTureBilag1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PeriodeTureBilag1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PeriodeTureBilag1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitExpressions()
            Me.calcChaufforPrisColumn.Expression = "iif((kmprovision and chaufforpriskode=1) or chaufforpriskode>1, chaufforenhedspri"& _ 
                "s * chaufforantalenheder * chaufforprovisionpct/100, chaufforenhedspris * chauffo"& _ 
                "rantalenheder)"
            Me.calcFakturaPrisColumn.Expression = "FakturaAntalEnheder * FakturaEnhedsPris"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PeriodeTureBilag1RowChangedEvent) Is Nothing) Then
                RaiseEvent PeriodeTureBilag1RowChanged(Me, New PeriodeTureBilag1RowChangeEvent(CType(e.Row,PeriodeTureBilag1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PeriodeTureBilag1RowChangingEvent) Is Nothing) Then
                RaiseEvent PeriodeTureBilag1RowChanging(Me, New PeriodeTureBilag1RowChangeEvent(CType(e.Row,PeriodeTureBilag1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PeriodeTureBilag1RowDeletedEvent) Is Nothing) Then
                RaiseEvent PeriodeTureBilag1RowDeleted(Me, New PeriodeTureBilag1RowChangeEvent(CType(e.Row,PeriodeTureBilag1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PeriodeTureBilag1RowDeletingEvent) Is Nothing) Then
                RaiseEvent PeriodeTureBilag1RowDeleting(Me, New PeriodeTureBilag1RowChangeEvent(CType(e.Row,PeriodeTureBilag1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovePeriodeTureBilag1Row(ByVal row As PeriodeTureBilag1Row)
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
            attribute2.FixedValue = "PeriodeTureBilag1DataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BilagPeriodePassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of BilagPeriodePassagerRow)
        
        Private columnKundeNavn As Global.System.Data.DataColumn
        
        Private columnAfgangsted As Global.System.Data.DataColumn
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnPris As Global.System.Data.DataColumn
        
        Private columnPassagerID As Global.System.Data.DataColumn
        
        Private columnKundeNummer As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnKommuneNr As Global.System.Data.DataColumn
        
        Private columnOpdeling As Global.System.Data.DataColumn
        
        Private columnAldersGrp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BilagPeriodePassager"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AfgangstedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangsted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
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
        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KundeNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KommuneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OpdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpdeling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AldersGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAldersGrp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BilagPeriodePassagerRow
            Get
                Return CType(Me.Rows(index),BilagPeriodePassagerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BilagPeriodePassagerRowChanging As BilagPeriodePassagerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BilagPeriodePassagerRowChanged As BilagPeriodePassagerRowChangeEventHandler
        
    End Class
    
End Class
