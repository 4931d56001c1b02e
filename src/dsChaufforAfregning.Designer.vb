Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsChaufforAfregning
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChaufforDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforRow)
        
        Private columnChaufforID As Global.System.Data.DataColumn
        
        Private columnTimelon As Global.System.Data.DataColumn
        
        Private columnOmsatning As Global.System.Data.DataColumn
        
        Private columnNavn As Global.System.Data.DataColumn
        
        Private columnAflonningsform As Global.System.Data.DataColumn
        
        Private columnTimer As Global.System.Data.DataColumn
        
        Private columnKontant As Global.System.Data.DataColumn
        
        Private columnFlex As Global.System.Data.DataColumn
        
        Private columnKorsel As Global.System.Data.DataColumn
        
        Private columnBerAfregning As Global.System.Data.DataColumn
        
        Private columnAktAfregning As Global.System.Data.DataColumn
        
        Private columnAflonning As Global.System.Data.DataColumn
        
        Private columnVagter As Global.System.Data.DataColumn
        
        Private columnFerieDage As Global.System.Data.DataColumn
        
        Private columnSygedage As Global.System.Data.DataColumn
        
        Private columnGarantilon As Global.System.Data.DataColumn
        
        Private columnBonusGrense As Global.System.Data.DataColumn
        
        Private columnUgeVagter As Global.System.Data.DataColumn
        
        Private columnUgeTimer As Global.System.Data.DataColumn
        
        Private columnBeskaftigGrad As Global.System.Data.DataColumn
        
        Private columnBasisProvision As Global.System.Data.DataColumn
        
        Private columnBonusProvision As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ChaufforRowDeleting As ChaufforRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ChaufforRowDeleted As ChaufforRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddChaufforRow(ByVal row As ChaufforRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddChaufforRow(ByVal Timelon As Decimal, ByVal Omsatning As Decimal, ByVal Navn As String, ByVal Aflonningsform As String, ByVal Timer As Decimal, ByVal Kontant As Decimal, ByVal Flex As Decimal, ByVal Korsel As Decimal, ByVal BerAfregning As Decimal, ByVal AktAfregning As Decimal, ByVal Aflonning As Integer, ByVal Vagter As Integer, ByVal FerieDage As Integer, ByVal Sygedage As Integer, ByVal Garantilon As Decimal, ByVal BonusGrense As Decimal, ByVal UgeVagter As Integer, ByVal UgeTimer As Decimal, ByVal BeskaftigGrad As Decimal, ByVal BasisProvision As Decimal, ByVal BonusProvision As Decimal) As ChaufforRow
            Dim rowChaufforRow As ChaufforRow = CType(Me.NewRow,ChaufforRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Timelon, Omsatning, Navn, Aflonningsform, Timer, Kontant, Flex, Korsel, BerAfregning, AktAfregning, Aflonning, Vagter, FerieDage, Sygedage, Garantilon, BonusGrense, UgeVagter, UgeTimer, BeskaftigGrad, BasisProvision, BonusProvision}
            rowChaufforRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChaufforRow)
            Return rowChaufforRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByChaufforID(ByVal ChaufforID As Integer) As ChaufforRow
            Return CType(Me.Rows.Find(New Object() {ChaufforID}),ChaufforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforDataTable = CType(MyBase.Clone,ChaufforDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnTimelon = MyBase.Columns("Timelon")
            Me.columnOmsatning = MyBase.Columns("Omsatning")
            Me.columnNavn = MyBase.Columns("Navn")
            Me.columnAflonningsform = MyBase.Columns("Aflonningsform")
            Me.columnTimer = MyBase.Columns("Timer")
            Me.columnKontant = MyBase.Columns("Kontant")
            Me.columnFlex = MyBase.Columns("Flex")
            Me.columnKorsel = MyBase.Columns("Korsel")
            Me.columnBerAfregning = MyBase.Columns("BerAfregning")
            Me.columnAktAfregning = MyBase.Columns("AktAfregning")
            Me.columnAflonning = MyBase.Columns("Aflonning")
            Me.columnVagter = MyBase.Columns("Vagter")
            Me.columnFerieDage = MyBase.Columns("FerieDage")
            Me.columnSygedage = MyBase.Columns("Sygedage")
            Me.columnGarantilon = MyBase.Columns("Garantilon")
            Me.columnBonusGrense = MyBase.Columns("BonusGrense")
            Me.columnUgeVagter = MyBase.Columns("UgeVagter")
            Me.columnUgeTimer = MyBase.Columns("UgeTimer")
            Me.columnBeskaftigGrad = MyBase.Columns("BeskaftigGrad")
            Me.columnBasisProvision = MyBase.Columns("BasisProvision")
            Me.columnBonusProvision = MyBase.Columns("BonusProvision")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnTimelon = New Global.System.Data.DataColumn("Timelon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimelon)
            Me.columnOmsatning = New Global.System.Data.DataColumn("Omsatning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmsatning)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.columnAflonningsform = New Global.System.Data.DataColumn("Aflonningsform", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflonningsform)
            Me.columnTimer = New Global.System.Data.DataColumn("Timer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimer)
            Me.columnKontant = New Global.System.Data.DataColumn("Kontant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontant)
            Me.columnFlex = New Global.System.Data.DataColumn("Flex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlex)
            Me.columnKorsel = New Global.System.Data.DataColumn("Korsel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorsel)
            Me.columnBerAfregning = New Global.System.Data.DataColumn("BerAfregning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerAfregning)
            Me.columnAktAfregning = New Global.System.Data.DataColumn("AktAfregning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktAfregning)
            Me.columnAflonning = New Global.System.Data.DataColumn("Aflonning", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflonning)
            Me.columnVagter = New Global.System.Data.DataColumn("Vagter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagter)
            Me.columnFerieDage = New Global.System.Data.DataColumn("FerieDage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFerieDage)
            Me.columnSygedage = New Global.System.Data.DataColumn("Sygedage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSygedage)
            Me.columnGarantilon = New Global.System.Data.DataColumn("Garantilon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarantilon)
            Me.columnBonusGrense = New Global.System.Data.DataColumn("BonusGrense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusGrense)
            Me.columnUgeVagter = New Global.System.Data.DataColumn("UgeVagter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgeVagter)
            Me.columnUgeTimer = New Global.System.Data.DataColumn("UgeTimer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgeTimer)
            Me.columnBeskaftigGrad = New Global.System.Data.DataColumn("BeskaftigGrad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeskaftigGrad)
            Me.columnBasisProvision = New Global.System.Data.DataColumn("BasisProvision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisProvision)
            Me.columnBonusProvision = New Global.System.Data.DataColumn("BonusProvision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusProvision)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AutoIncrement = true
            Me.columnChaufforID.AutoIncrementSeed = -1
            Me.columnChaufforID.AutoIncrementStep = -1
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.ReadOnly = true
            Me.columnChaufforID.Unique = true
            Me.columnNavn.MaxLength = 50
            Me.columnAflonningsform.MaxLength = 16
            Me.columnFerieDage.Caption = "Feriedage"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewChaufforRow() As ChaufforRow
            Return CType(Me.NewRow,ChaufforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ChaufforRowChangedEvent) Is Nothing) Then
                RaiseEvent ChaufforRowChanged(Me, New ChaufforRowChangeEvent(CType(e.Row,ChaufforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ChaufforRowChangingEvent) Is Nothing) Then
                RaiseEvent ChaufforRowChanging(Me, New ChaufforRowChangeEvent(CType(e.Row,ChaufforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ChaufforRowDeletedEvent) Is Nothing) Then
                RaiseEvent ChaufforRowDeleted(Me, New ChaufforRowChangeEvent(CType(e.Row,ChaufforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ChaufforRowDeletingEvent) Is Nothing) Then
                RaiseEvent ChaufforRowDeleting(Me, New ChaufforRowChangeEvent(CType(e.Row,ChaufforRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveChaufforRow(ByVal row As ChaufforRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsChaufforAfregning = New dsChaufforAfregning()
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
            attribute2.FixedValue = "ChaufforDataTable"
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
    Partial Public Class OmsatningDataTable
        Inherits Global.System.Data.TypedTableBase(Of OmsatningRow)
        
        Private columnchDistance As Global.System.Data.DataColumn
        
        Private columnchPris As Global.System.Data.DataColumn
        
        Private columnchFlex As Global.System.Data.DataColumn
        
        Private columnSats As Global.System.Data.DataColumn
        
        Private columnSatstype As Global.System.Data.DataColumn
        
        Private columnPrisKode As Global.System.Data.DataColumn
        
        Private columnPrisKodeID As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnOmsatning As Global.System.Data.DataColumn
        
        Private columnKorsel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Omsatning"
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
        Public ReadOnly Property SatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SatstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatstype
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
        Public ReadOnly Property PrisKodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKodeID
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
        Public ReadOnly Property OmsatningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmsatning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KorselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorsel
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OmsatningRow
            Get
                Return CType(Me.Rows(index),OmsatningRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event OmsatningRowChanging As OmsatningRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event OmsatningRowChanged As OmsatningRowChangeEventHandler
        
    End Class
    
End Class

Partial Public Class dsChaufforAfregning
    Private tableChauffor As ChaufforDataTable

    Private tableOmsatning As OmsatningDataTable

    Private tableVagter As VagterDataTable

    Private tableOverenskomst As OverenskomstDataTable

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
    Public ReadOnly Property Chauffor() As ChaufforDataTable
        Get
            Return Me.tableChauffor
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Omsatning() As OmsatningDataTable
        Get
            Return Me.tableOmsatning
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vagter() As VagterDataTable
        Get
            Return Me.tableVagter
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Overenskomst() As OverenskomstDataTable
        Get
            Return Me.tableOverenskomst
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsChaufforAfregning = CType(MyBase.Clone,dsChaufforAfregning)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableChauffor = CType(MyBase.Tables("Chauffor"),ChaufforDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChauffor) Is Nothing) Then
                Me.tableChauffor.InitVars
            End If
        End If
        Me.tableOmsatning = CType(MyBase.Tables("Omsatning"),OmsatningDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOmsatning) Is Nothing) Then
                Me.tableOmsatning.InitVars
            End If
        End If
        Me.tableVagter = CType(MyBase.Tables("Vagter"),VagterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagter) Is Nothing) Then
                Me.tableVagter.InitVars
            End If
        End If
        Me.tableOverenskomst = CType(MyBase.Tables("Overenskomst"),OverenskomstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOverenskomst) Is Nothing) Then
                Me.tableOverenskomst.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsChaufforAfregning"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsChaufforAfregning.xsd"
        Me.EnforceConstraints = true
        Me.tableChauffor = New ChaufforDataTable()
        MyBase.Tables.Add(Me.tableChauffor)
        Me.tableOmsatning = New OmsatningDataTable()
        MyBase.Tables.Add(Me.tableOmsatning)
        Me.tableVagter = New VagterDataTable()
        MyBase.Tables.Add(Me.tableVagter)
        Me.tableOverenskomst = New OverenskomstDataTable()
        MyBase.Tables.Add(Me.tableOverenskomst)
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

    Public Delegate Sub ChaufforRowChangeEventHandler(ByVal sender As Object, ByVal e As ChaufforRowChangeEvent)

    Public Delegate Sub OmsatningRowChangeEventHandler(ByVal sender As Object, ByVal e As OmsatningRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforDataTable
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

        Public ReadOnly Property TimelonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimelon
            End Get
        End Property

        Public ReadOnly Property OmsatningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmsatning
            End Get
        End Property

        Public ReadOnly Property NavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavn
            End Get
        End Property

        Public ReadOnly Property AflonningsformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflonningsform
            End Get
        End Property

        Public ReadOnly Property TimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimer
            End Get
        End Property

        Public ReadOnly Property KontantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontant
            End Get
        End Property

        Public ReadOnly Property FlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlex
            End Get
        End Property

        Public ReadOnly Property KorselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorsel
            End Get
        End Property

        Public ReadOnly Property BerAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBerAfregning
            End Get
        End Property

        Public ReadOnly Property AktAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktAfregning
            End Get
        End Property

        Public ReadOnly Property AflonningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflonning
            End Get
        End Property

        Public ReadOnly Property VagterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagter
            End Get
        End Property

        Public ReadOnly Property FerieDageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFerieDage
            End Get
        End Property

        Public ReadOnly Property SygedageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSygedage
            End Get
        End Property

        Public ReadOnly Property GarantilonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarantilon
            End Get
        End Property

        Public ReadOnly Property BonusGrenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusGrense
            End Get
        End Property

        Public ReadOnly Property UgeVagterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgeVagter
            End Get
        End Property

        Public ReadOnly Property UgeTimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgeTimer
            End Get
        End Property

        Public ReadOnly Property BeskaftigGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeskaftigGrad
            End Get
        End Property

        Public ReadOnly Property BasisProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasisProvision
            End Get
        End Property

        Public ReadOnly Property BonusProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusProvision
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforRow
            Get
                Return CType(Me.Rows(index),ChaufforRow)
            End Get
        End Property

        Public Event ChaufforRowChanging As ChaufforRowChangeEventHandler

        Public Event ChaufforRowChanged As ChaufforRowChangeEventHandler

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OmsatningDataTable
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OmsatningDataTable = CType(MyBase.Clone,OmsatningDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OmsatningDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchDistance = MyBase.Columns("chDistance")
            Me.columnchPris = MyBase.Columns("chPris")
            Me.columnchFlex = MyBase.Columns("chFlex")
            Me.columnSats = MyBase.Columns("Sats")
            Me.columnSatstype = MyBase.Columns("Satstype")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnPrisKodeID = MyBase.Columns("PrisKodeID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnOmsatning = MyBase.Columns("Omsatning")
            Me.columnKorsel = MyBase.Columns("Korsel")
        End Sub

        Private Sub InitClass()
            Me.columnchDistance = New Global.System.Data.DataColumn("chDistance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchDistance)
            Me.columnchPris = New Global.System.Data.DataColumn("chPris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPris)
            Me.columnchFlex = New Global.System.Data.DataColumn("chFlex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchFlex)
            Me.columnSats = New Global.System.Data.DataColumn("Sats", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSats)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnOmsatning = New Global.System.Data.DataColumn("Omsatning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmsatning)
            Me.columnKorsel = New Global.System.Data.DataColumn("Korsel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorsel)
            Me.columnSatstype.MaxLength = 64
            Me.columnPrisKode.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OmsatningRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OmsatningRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagterDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagterRow)

        Private columnVagter As Global.System.Data.DataColumn

        Private columnFeriedage As Global.System.Data.DataColumn

        Private columnSygedage As Global.System.Data.DataColumn

        Private columnTimer As Global.System.Data.DataColumn

        Private columnsats As Global.System.Data.DataColumn

        Private columnTimelon As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vagter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VagterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagter
            End Get
        End Property

        Public ReadOnly Property FeriedageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeriedage
            End Get
        End Property

        Public ReadOnly Property SygedageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSygedage
            End Get
        End Property

        Public ReadOnly Property TimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimer
            End Get
        End Property

        Public ReadOnly Property satsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsats
            End Get
        End Property

        Public ReadOnly Property TimelonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimelon
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagterRow
            Get
                Return CType(Me.Rows(index),VagterRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagterDataTable = CType(MyBase.Clone,VagterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagter = MyBase.Columns("Vagter")
            Me.columnFeriedage = MyBase.Columns("Feriedage")
            Me.columnSygedage = MyBase.Columns("Sygedage")
            Me.columnTimer = MyBase.Columns("Timer")
            Me.columnsats = MyBase.Columns("sats")
            Me.columnTimelon = MyBase.Columns("Timelon")
        End Sub

        Private Sub InitClass()
            Me.columnVagter = New Global.System.Data.DataColumn("Vagter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagter)
            Me.columnFeriedage = New Global.System.Data.DataColumn("Feriedage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeriedage)
            Me.columnSygedage = New Global.System.Data.DataColumn("Sygedage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSygedage)
            Me.columnTimer = New Global.System.Data.DataColumn("Timer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimer)
            Me.columnsats = New Global.System.Data.DataColumn("sats", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsats)
            Me.columnTimelon = New Global.System.Data.DataColumn("Timelon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimelon)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagterRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OverenskomstDataTable
        Inherits Global.System.Data.TypedTableBase(Of OverenskomstRow)

        Private columnOverenskomstID As Global.System.Data.DataColumn

        Private columnStartDato As Global.System.Data.DataColumn

        Private columnSlutDato As Global.System.Data.DataColumn

        Private columnProvision As Global.System.Data.DataColumn

        Private columnUgeTimer As Global.System.Data.DataColumn

        Private columnUgevagter As Global.System.Data.DataColumn

        Private columnGarantiLon As Global.System.Data.DataColumn

        Private columnGarantiReduktion As Global.System.Data.DataColumn

        Private columnFerieDagLon As Global.System.Data.DataColumn

        Private columnBonusGrense As Global.System.Data.DataColumn

        Private columnBonusProvision As Global.System.Data.DataColumn

        Private columnBonusReduktion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Overenskomst"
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

        Public ReadOnly Property StartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDato
            End Get
        End Property

        Public ReadOnly Property SlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlutDato
            End Get
        End Property

        Public ReadOnly Property ProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvision
            End Get
        End Property

        Public ReadOnly Property UgeTimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgeTimer
            End Get
        End Property

        Public ReadOnly Property UgevagterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgevagter
            End Get
        End Property

        Public ReadOnly Property GarantiLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarantiLon
            End Get
        End Property

        Public ReadOnly Property GarantiReduktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarantiReduktion
            End Get
        End Property

        Public ReadOnly Property FerieDagLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFerieDagLon
            End Get
        End Property

        Public ReadOnly Property BonusGrenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusGrense
            End Get
        End Property

        Public ReadOnly Property BonusProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusProvision
            End Get
        End Property

        Public ReadOnly Property BonusReduktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusReduktion
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OverenskomstRow
            Get
                Return CType(Me.Rows(index),OverenskomstRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OverenskomstDataTable = CType(MyBase.Clone,OverenskomstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OverenskomstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOverenskomstID = MyBase.Columns("OverenskomstID")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSlutDato = MyBase.Columns("SlutDato")
            Me.columnProvision = MyBase.Columns("Provision")
            Me.columnUgeTimer = MyBase.Columns("UgeTimer")
            Me.columnUgevagter = MyBase.Columns("Ugevagter")
            Me.columnGarantiLon = MyBase.Columns("GarantiLon")
            Me.columnGarantiReduktion = MyBase.Columns("GarantiReduktion")
            Me.columnFerieDagLon = MyBase.Columns("FerieDagLon")
            Me.columnBonusGrense = MyBase.Columns("BonusGrense")
            Me.columnBonusProvision = MyBase.Columns("BonusProvision")
            Me.columnBonusReduktion = MyBase.Columns("BonusReduktion")
        End Sub

        Private Sub InitClass()
            Me.columnOverenskomstID = New Global.System.Data.DataColumn("OverenskomstID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverenskomstID)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSlutDato = New Global.System.Data.DataColumn("SlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutDato)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnUgeTimer = New Global.System.Data.DataColumn("UgeTimer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgeTimer)
            Me.columnUgevagter = New Global.System.Data.DataColumn("Ugevagter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgevagter)
            Me.columnGarantiLon = New Global.System.Data.DataColumn("GarantiLon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarantiLon)
            Me.columnGarantiReduktion = New Global.System.Data.DataColumn("GarantiReduktion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarantiReduktion)
            Me.columnFerieDagLon = New Global.System.Data.DataColumn("FerieDagLon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFerieDagLon)
            Me.columnBonusGrense = New Global.System.Data.DataColumn("BonusGrense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusGrense)
            Me.columnBonusProvision = New Global.System.Data.DataColumn("BonusProvision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusProvision)
            Me.columnBonusReduktion = New Global.System.Data.DataColumn("BonusReduktion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusReduktion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOverenskomstID}, true))
            Me.columnOverenskomstID.AutoIncrement = true
            Me.columnOverenskomstID.AutoIncrementSeed = -1
            Me.columnOverenskomstID.AutoIncrementStep = -1
            Me.columnOverenskomstID.AllowDBNull = false
            Me.columnOverenskomstID.ReadOnly = true
            Me.columnOverenskomstID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OverenskomstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OverenskomstRow)
        End Function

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

        Public Property Timelon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.TimelonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timelon' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.TimelonColumn) = value
            End Set
        End Property

        Public Property Omsatning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.OmsatningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omsatning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.OmsatningColumn) = value
            End Set
        End Property

        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.NavnColumn) = value
            End Set
        End Property

        Public Property Aflonningsform() As String
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.AflonningsformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aflonningsform' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.AflonningsformColumn) = value
            End Set
        End Property

        Public Property Timer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.TimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timer' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.TimerColumn) = value
            End Set
        End Property

        Public Property Kontant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.KontantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kontant' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.KontantColumn) = value
            End Set
        End Property

        Public Property Flex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.FlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flex' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.FlexColumn) = value
            End Set
        End Property

        Public Property Korsel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.KorselColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Korsel' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.KorselColumn) = value
            End Set
        End Property

        Public Property BerAfregning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.BerAfregningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BerAfregning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.BerAfregningColumn) = value
            End Set
        End Property

        Public Property AktAfregning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.AktAfregningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AktAfregning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.AktAfregningColumn) = value
            End Set
        End Property

        Public Property Aflonning() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.AflonningColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aflonning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.AflonningColumn) = value
            End Set
        End Property

        Public Property Vagter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.VagterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagter' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.VagterColumn) = value
            End Set
        End Property

        Public Property FerieDage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.FerieDageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FerieDage' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.FerieDageColumn) = value
            End Set
        End Property

        Public Property Sygedage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.SygedageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sygedage' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.SygedageColumn) = value
            End Set
        End Property

        Public Property Garantilon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.GarantilonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Garantilon' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.GarantilonColumn) = value
            End Set
        End Property

        Public Property BonusGrense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.BonusGrenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusGrense' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.BonusGrenseColumn) = value
            End Set
        End Property

        Public Property UgeVagter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.UgeVagterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UgeVagter' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.UgeVagterColumn) = value
            End Set
        End Property

        Public Property UgeTimer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.UgeTimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UgeTimer' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.UgeTimerColumn) = value
            End Set
        End Property

        Public Property BeskaftigGrad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.BeskaftigGradColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeskaftigGrad' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.BeskaftigGradColumn) = value
            End Set
        End Property

        Public Property BasisProvision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.BasisProvisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BasisProvision' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.BasisProvisionColumn) = value
            End Set
        End Property

        Public Property BonusProvision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.BonusProvisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusProvision' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.BonusProvisionColumn) = value
            End Set
        End Property

        Public Sub SetBasisProvisionNull()
            Me(Me.tableChauffor.BasisProvisionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBonusProvisionNull()
            Me(Me.tableChauffor.BonusProvisionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OmsatningRow
        Inherits Global.System.Data.DataRow

        Private tableOmsatning As OmsatningDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOmsatning = CType(Me.Table,OmsatningDataTable)
        End Sub

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.chDistanceColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.chPrisColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.chFlexColumn) = value
            End Set
        End Property

        Public Property Sats() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.SatsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sats' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.SatsColumn) = value
            End Set
        End Property

        Public Property Satstype() As String
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.SatstypeColumn) = value
            End Set
        End Property

        Public Property PrisKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.PrisKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.PrisKodeColumn) = value
            End Set
        End Property

        Public Property PrisKodeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.PrisKodeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKodeID' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.PrisKodeIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.DatoColumn) = value
            End Set
        End Property

        Public Property Omsatning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.OmsatningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Omsatning' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.OmsatningColumn) = value
            End Set
        End Property

        Public Property Korsel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOmsatning.KorselColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Korsel' in table 'Omsatning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOmsatning.KorselColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagterRow
        Inherits Global.System.Data.DataRow

        Private tableVagter As VagterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagter = CType(Me.Table,VagterDataTable)
        End Sub

        Public Property Vagter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagter.VagterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagter' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.VagterColumn) = value
            End Set
        End Property

        Public Property Feriedage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagter.FeriedageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Feriedage' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.FeriedageColumn) = value
            End Set
        End Property

        Public Property Sygedage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagter.SygedageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sygedage' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.SygedageColumn) = value
            End Set
        End Property

        Public Property Timer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagter.TimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timer' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.TimerColumn) = value
            End Set
        End Property

        Public Property sats() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagter.satsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sats' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.satsColumn) = value
            End Set
        End Property

        Public Property Timelon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVagter.TimelonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timelon' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.TimelonColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OverenskomstRow
        Inherits Global.System.Data.DataRow

        Private tableOverenskomst As OverenskomstDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOverenskomst = CType(Me.Table,OverenskomstDataTable)
        End Sub

        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.StartDatoColumn) = value
            End Set
        End Property

        Public Property SlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.SlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlutDato' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.SlutDatoColumn) = value
            End Set
        End Property

        Public Property Provision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.ProvisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provision' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.ProvisionColumn) = value
            End Set
        End Property

        Public Property UgeTimer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.UgeTimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UgeTimer' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.UgeTimerColumn) = value
            End Set
        End Property

        Public Property Ugevagter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.UgevagterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugevagter' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.UgevagterColumn) = value
            End Set
        End Property

        Public Property GarantiLon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.GarantiLonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GarantiLon' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.GarantiLonColumn) = value
            End Set
        End Property

        Public Property GarantiReduktion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.GarantiReduktionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GarantiReduktion' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.GarantiReduktionColumn) = value
            End Set
        End Property

        Public Property FerieDagLon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.FerieDagLonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FerieDagLon' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.FerieDagLonColumn) = value
            End Set
        End Property

        Public Property BonusGrense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.BonusGrenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusGrense' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.BonusGrenseColumn) = value
            End Set
        End Property

        Public Property BonusProvision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.BonusProvisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusProvision' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.BonusProvisionColumn) = value
            End Set
        End Property

        Public Property BonusReduktion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.BonusReduktionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusReduktion' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.BonusReduktionColumn) = value
            End Set
        End Property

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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class OmsatningRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As OmsatningRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As OmsatningRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
