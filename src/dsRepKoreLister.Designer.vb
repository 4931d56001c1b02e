Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRepKoreLister
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlannerKoreListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlannerKoreListeRow)
        
        Private columnAfgangTid As Global.System.Data.DataColumn
        
        Private columnAnkomstTid As Global.System.Data.DataColumn
        
        Private columnAfgangSted As Global.System.Data.DataColumn
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnKundeNavn As Global.System.Data.DataColumn
        
        Private columnpassAfgangTid As Global.System.Data.DataColumn
        
        Private columnpassAnkomstSted As Global.System.Data.DataColumn
        
        Private columnpassAnkomstTid As Global.System.Data.DataColumn
        
        Private columnKoreTurID As Global.System.Data.DataColumn
        
        Private columnBemarkning As Global.System.Data.DataColumn
        
        Private columnBagage As Global.System.Data.DataColumn
        
        Private columnVogn As Global.System.Data.DataColumn
        
        Private columnChaufforNavn As Global.System.Data.DataColumn
        
        Private columnVagtTekst As Global.System.Data.DataColumn
        
        Private columnpassAfgangSted As Global.System.Data.DataColumn
        
        Private columnKundeIdent As Global.System.Data.DataColumn
        
        Private columnAntalPassagerer As Global.System.Data.DataColumn
        
        Private columnparmDato As Global.System.Data.DataColumn
        
        Private columnStartDato As Global.System.Data.DataColumn
        
        Private columnSlutDato As Global.System.Data.DataColumn
        
        Private columnPassBemarkning As Global.System.Data.DataColumn
        
        Private columnPassagerID As Global.System.Data.DataColumn
        
        Private columnPris As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PlannerKoreListeRowChanging As PlannerKoreListeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PlannerKoreListeRowChanged As PlannerKoreListeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PlannerKoreListeRowDeleting As PlannerKoreListeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PlannerKoreListeRowDeleted As PlannerKoreListeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddPlannerKoreListeRow(ByVal row As PlannerKoreListeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddPlannerKoreListeRow(ByVal AfgangTid As String, ByVal AnkomstTid As String, ByVal AfgangSted As String, ByVal AnkomstSted As String, ByVal KundeNavn As String, ByVal passAfgangTid As String, ByVal passAnkomstSted As String, ByVal passAnkomstTid As String, ByVal Bemarkning As String, ByVal Bagage As String, ByVal Vogn As String, ByVal ChaufforNavn As String, ByVal VagtTekst As String, ByVal passAfgangSted As String, ByVal KundeIdent As Long, ByVal AntalPassagerer As Integer, ByVal parmDato As Date, ByVal StartDato As Date, ByVal SlutDato As Date, ByVal PassBemarkning As String, ByVal Pris As Decimal, ByVal Status As String) As PlannerKoreListeRow
            Dim rowPlannerKoreListeRow As PlannerKoreListeRow = CType(Me.NewRow,PlannerKoreListeRow)
            Dim columnValuesArray() As Object = New Object() {AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, KundeNavn, passAfgangTid, passAnkomstSted, passAnkomstTid, Nothing, Bemarkning, Bagage, Vogn, ChaufforNavn, VagtTekst, passAfgangSted, KundeIdent, AntalPassagerer, parmDato, StartDato, SlutDato, PassBemarkning, Nothing, Pris, Status}
            rowPlannerKoreListeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlannerKoreListeRow)
            Return rowPlannerKoreListeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlannerKoreListeDataTable = CType(MyBase.Clone,PlannerKoreListeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlannerKoreListeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnpassAfgangTid = MyBase.Columns("passAfgangTid")
            Me.columnpassAnkomstSted = MyBase.Columns("passAnkomstSted")
            Me.columnpassAnkomstTid = MyBase.Columns("passAnkomstTid")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnpassAfgangSted = MyBase.Columns("passAfgangSted")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnparmDato = MyBase.Columns("parmDato")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSlutDato = MyBase.Columns("SlutDato")
            Me.columnPassBemarkning = MyBase.Columns("PassBemarkning")
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnStatus = MyBase.Columns("Status")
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
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnpassAfgangTid = New Global.System.Data.DataColumn("passAfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangTid)
            Me.columnpassAnkomstSted = New Global.System.Data.DataColumn("passAnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstSted)
            Me.columnpassAnkomstTid = New Global.System.Data.DataColumn("passAnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstTid)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnpassAfgangSted = New Global.System.Data.DataColumn("passAfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangSted)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnparmDato = New Global.System.Data.DataColumn("parmDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparmDato)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSlutDato = New Global.System.Data.DataColumn("SlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutDato)
            Me.columnPassBemarkning = New Global.System.Data.DataColumn("PassBemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassBemarkning)
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnAfgangSted.MaxLength = 100
            Me.columnAnkomstSted.MaxLength = 100
            Me.columnKundeNavn.MaxLength = 50
            Me.columnpassAnkomstSted.MaxLength = 50
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.ReadOnly = true
            Me.columnBemarkning.MaxLength = 512
            Me.columnBagage.MaxLength = 24
            Me.columnVogn.MaxLength = 50
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnVagtTekst.MaxLength = 16
            Me.columnpassAfgangSted.MaxLength = 50
            Me.columnAntalPassagerer.ReadOnly = true
            Me.columnparmDato.ReadOnly = true
            Me.columnPassBemarkning.MaxLength = 256
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnStatus.MaxLength = 16
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewPlannerKoreListeRow() As PlannerKoreListeRow
            Return CType(Me.NewRow,PlannerKoreListeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlannerKoreListeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlannerKoreListeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PlannerKoreListeRowChangedEvent) Is Nothing) Then
                RaiseEvent PlannerKoreListeRowChanged(Me, New PlannerKoreListeRowChangeEvent(CType(e.Row,PlannerKoreListeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PlannerKoreListeRowChangingEvent) Is Nothing) Then
                RaiseEvent PlannerKoreListeRowChanging(Me, New PlannerKoreListeRowChangeEvent(CType(e.Row,PlannerKoreListeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PlannerKoreListeRowDeletedEvent) Is Nothing) Then
                RaiseEvent PlannerKoreListeRowDeleted(Me, New PlannerKoreListeRowChangeEvent(CType(e.Row,PlannerKoreListeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PlannerKoreListeRowDeletingEvent) Is Nothing) Then
                RaiseEvent PlannerKoreListeRowDeleting(Me, New PlannerKoreListeRowChangeEvent(CType(e.Row,PlannerKoreListeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovePlannerKoreListeRow(ByVal row As PlannerKoreListeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRepKoreLister = New dsRepKoreLister()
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
            attribute2.FixedValue = "PlannerKoreListeDataTable"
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
    Partial Public Class PlannerKoreListeChaufforDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlannerKoreListeChaufforRow)
        
        Private columnAfgangTid As Global.System.Data.DataColumn
        
        Private columnAnkomstTid As Global.System.Data.DataColumn
        
        Private columnAfgangSted As Global.System.Data.DataColumn
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnKundeNavn As Global.System.Data.DataColumn
        
        Private columnpassAfgangTid As Global.System.Data.DataColumn
        
        Private columnpassAnkomstSted As Global.System.Data.DataColumn
        
        Private columnpassAnkomstTid As Global.System.Data.DataColumn
        
        Private columnKoreTurID As Global.System.Data.DataColumn
        
        Private columnBemarkning As Global.System.Data.DataColumn
        
        Private columnBemærkning As Global.System.Data.DataColumn
        
        Private columnsortTime As Global.System.Data.DataColumn
        
        Private columnBagage As Global.System.Data.DataColumn
        
        Private columnVogn As Global.System.Data.DataColumn
        
        Private columnChaufforNavn As Global.System.Data.DataColumn
        
        Private columnVagtTekst As Global.System.Data.DataColumn
        
        Private columnpassAfgangSted As Global.System.Data.DataColumn
        
        Private columnKundeIdent As Global.System.Data.DataColumn
        
        Private columnAntalPassagerer As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PlannerKoreListeChauffor"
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
        Public ReadOnly Property AfgangTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangSted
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
        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property passAfgangTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property passAnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstSted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property passAnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstTid
            End Get
        End Property
        
    End Class
    
End Class

Partial Public Class dsRepKoreLister
    Private tablePlannerKoreListe As PlannerKoreListeDataTable

    Private tablePlannerKoreListeChauffor As PlannerKoreListeChaufforDataTable

    Private tableUgePlanKoreListe As UgePlanKoreListeDataTable

    Private tableKoreListe As KoreListeDataTable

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
    Public ReadOnly Property KoreListe() As KoreListeDataTable
        Get
            Return Me.tableKoreListe
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRepKoreLister = CType(MyBase.Clone,dsRepKoreLister)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlannerKoreListe = CType(MyBase.Tables("PlannerKoreListe"),PlannerKoreListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlannerKoreListe) Is Nothing) Then
                Me.tablePlannerKoreListe.InitVars
            End If
        End If
        Me.tablePlannerKoreListeChauffor = CType(MyBase.Tables("PlannerKoreListeChauffor"),PlannerKoreListeChaufforDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlannerKoreListeChauffor) Is Nothing) Then
                Me.tablePlannerKoreListeChauffor.InitVars
            End If
        End If
        Me.tableUgePlanKoreListe = CType(MyBase.Tables("UgePlanKoreListe"),UgePlanKoreListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUgePlanKoreListe) Is Nothing) Then
                Me.tableUgePlanKoreListe.InitVars
            End If
        End If
        Me.tableKoreListe = CType(MyBase.Tables("KoreListe"),KoreListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKoreListe) Is Nothing) Then
                Me.tableKoreListe.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsRepKoreLister"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRepKoreLister.xsd"
        Me.EnforceConstraints = true
        Me.tablePlannerKoreListe = New PlannerKoreListeDataTable()
        MyBase.Tables.Add(Me.tablePlannerKoreListe)
        Me.tablePlannerKoreListeChauffor = New PlannerKoreListeChaufforDataTable()
        MyBase.Tables.Add(Me.tablePlannerKoreListeChauffor)
        Me.tableUgePlanKoreListe = New UgePlanKoreListeDataTable()
        MyBase.Tables.Add(Me.tableUgePlanKoreListe)
        Me.tableKoreListe = New KoreListeDataTable()
        MyBase.Tables.Add(Me.tableKoreListe)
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

    Public Delegate Sub PlannerKoreListeRowChangeEventHandler(ByVal sender As Object, ByVal e As PlannerKoreListeRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PlannerKoreListeDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "PlannerKoreListe"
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

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public ReadOnly Property passAfgangTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangTid
            End Get
        End Property

        Public ReadOnly Property passAnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstSted
            End Get
        End Property

        Public ReadOnly Property passAnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstTid
            End Get
        End Property

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property VagtTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTekst
            End Get
        End Property

        Public ReadOnly Property passAfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangSted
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

        Public ReadOnly Property parmDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparmDato
            End Get
        End Property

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

        Public ReadOnly Property PassBemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassBemarkning
            End Get
        End Property

        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PlannerKoreListeRow
            Get
                Return CType(Me.Rows(index),PlannerKoreListeRow)
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PlannerKoreListeChaufforDataTable
        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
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

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property VagtTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTekst
            End Get
        End Property

        Public ReadOnly Property passAfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangSted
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PlannerKoreListeChaufforRow
            Get
                Return CType(Me.Rows(index),PlannerKoreListeChaufforRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlannerKoreListeChaufforDataTable = CType(MyBase.Clone,PlannerKoreListeChaufforDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlannerKoreListeChaufforDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnpassAfgangTid = MyBase.Columns("passAfgangTid")
            Me.columnpassAnkomstSted = MyBase.Columns("passAnkomstSted")
            Me.columnpassAnkomstTid = MyBase.Columns("passAnkomstTid")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnsortTime = MyBase.Columns("sortTime")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnpassAfgangSted = MyBase.Columns("passAfgangSted")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnStatus = MyBase.Columns("Status")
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
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnpassAfgangTid = New Global.System.Data.DataColumn("passAfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangTid)
            Me.columnpassAnkomstSted = New Global.System.Data.DataColumn("passAnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstSted)
            Me.columnpassAnkomstTid = New Global.System.Data.DataColumn("passAnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstTid)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnsortTime = New Global.System.Data.DataColumn("sortTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsortTime)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnpassAfgangSted = New Global.System.Data.DataColumn("passAfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangSted)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlannerKoreListeChaufforRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlannerKoreListeChaufforRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UgePlanKoreListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgePlanKoreListeRow)

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnpassAfgangTid As Global.System.Data.DataColumn

        Private columnpassAnkomstSted As Global.System.Data.DataColumn

        Private columnpassAnkomstTid As Global.System.Data.DataColumn

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnpassAfgangSted As Global.System.Data.DataColumn

        Private columnKundeIdent As Global.System.Data.DataColumn

        Private columnAntalPassagerer As Global.System.Data.DataColumn

        Private columnStartDato As Global.System.Data.DataColumn

        Private columnSlutDato As Global.System.Data.DataColumn

        Private columnPassBemarkning As Global.System.Data.DataColumn

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnparmDato As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "UgePlanKoreListe"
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

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public ReadOnly Property passAfgangTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangTid
            End Get
        End Property

        Public ReadOnly Property passAnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstSted
            End Get
        End Property

        Public ReadOnly Property passAnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstTid
            End Get
        End Property

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property passAfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangSted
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

        Public ReadOnly Property PassBemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassBemarkning
            End Get
        End Property

        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property parmDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparmDato
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UgePlanKoreListeRow
            Get
                Return CType(Me.Rows(index),UgePlanKoreListeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UgePlanKoreListeDataTable = CType(MyBase.Clone,UgePlanKoreListeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgePlanKoreListeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnpassAfgangTid = MyBase.Columns("passAfgangTid")
            Me.columnpassAnkomstSted = MyBase.Columns("passAnkomstSted")
            Me.columnpassAnkomstTid = MyBase.Columns("passAnkomstTid")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnpassAfgangSted = MyBase.Columns("passAfgangSted")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSlutDato = MyBase.Columns("SlutDato")
            Me.columnPassBemarkning = MyBase.Columns("PassBemarkning")
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnparmDato = MyBase.Columns("parmDato")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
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
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnpassAfgangTid = New Global.System.Data.DataColumn("passAfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangTid)
            Me.columnpassAnkomstSted = New Global.System.Data.DataColumn("passAnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstSted)
            Me.columnpassAnkomstTid = New Global.System.Data.DataColumn("passAnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstTid)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnpassAfgangSted = New Global.System.Data.DataColumn("passAfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangSted)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSlutDato = New Global.System.Data.DataColumn("SlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutDato)
            Me.columnPassBemarkning = New Global.System.Data.DataColumn("PassBemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassBemarkning)
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnparmDato = New Global.System.Data.DataColumn("parmDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparmDato)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgePlanKoreListeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgePlanKoreListeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KoreListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of KoreListeRow)

        Private columnDato As Global.System.Data.DataColumn

        Private columnVognNummer As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnAntalPassagerer As Global.System.Data.DataColumn

        Private columnpassAfgangTid As Global.System.Data.DataColumn

        Private columnpassAfgangsted As Global.System.Data.DataColumn

        Private columnpassAnkomstSted As Global.System.Data.DataColumn

        Private columnpassAnkomstTid As Global.System.Data.DataColumn

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnKundeID As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnStatus1 As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KoreListe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property VognNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognNummer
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

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public ReadOnly Property AntalPassagererColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntalPassagerer
            End Get
        End Property

        Public ReadOnly Property passAfgangTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangTid
            End Get
        End Property

        Public ReadOnly Property passAfgangstedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAfgangsted
            End Get
        End Property

        Public ReadOnly Property passAnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstSted
            End Get
        End Property

        Public ReadOnly Property passAnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassAnkomstTid
            End Get
        End Property

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property KundeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeID
            End Get
        End Property

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property

        Public ReadOnly Property Status1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus1
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KoreListeRow
            Get
                Return CType(Me.Rows(index),KoreListeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KoreListeDataTable = CType(MyBase.Clone,KoreListeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KoreListeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnVognNummer = MyBase.Columns("VognNummer")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnpassAfgangTid = MyBase.Columns("passAfgangTid")
            Me.columnpassAfgangsted = MyBase.Columns("passAfgangsted")
            Me.columnpassAnkomstSted = MyBase.Columns("passAnkomstSted")
            Me.columnpassAnkomstTid = MyBase.Columns("passAnkomstTid")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnKundeID = MyBase.Columns("KundeID")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnStatus1 = MyBase.Columns("Status1")
            Me.columnBagage = MyBase.Columns("Bagage")
        End Sub

        Private Sub InitClass()
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnVognNummer = New Global.System.Data.DataColumn("VognNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognNummer)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnpassAfgangTid = New Global.System.Data.DataColumn("passAfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangTid)
            Me.columnpassAfgangsted = New Global.System.Data.DataColumn("passAfgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAfgangsted)
            Me.columnpassAnkomstSted = New Global.System.Data.DataColumn("passAnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstSted)
            Me.columnpassAnkomstTid = New Global.System.Data.DataColumn("passAnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassAnkomstTid)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnKundeID = New Global.System.Data.DataColumn("KundeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeID)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KoreListeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KoreListeRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PlannerKoreListeRow
        Inherits Global.System.Data.DataRow

        Private tablePlannerKoreListe As PlannerKoreListeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlannerKoreListe = CType(Me.Table,PlannerKoreListeDataTable)
        End Sub

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.KundeNavnColumn) = value
            End Set
        End Property

        Public Property passAfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.passAfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passAfgangTid' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.passAfgangTidColumn) = value
            End Set
        End Property

        Public Property passAnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.passAnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passAnkomstSted' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.passAnkomstStedColumn) = value
            End Set
        End Property

        Public Property passAnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.passAnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passAnkomstTid' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.passAnkomstTidColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.KoreTurIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurID' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.BemarkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.BagageColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.VagtTekstColumn) = value
            End Set
        End Property

        Public Property passAfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.passAfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passAfgangSted' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.passAfgangStedColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.AntalPassagererColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property parmDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.parmDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parmDato' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.parmDatoColumn) = value
            End Set
        End Property

        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.StartDatoColumn) = value
            End Set
        End Property

        Public Property SlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.SlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlutDato' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.SlutDatoColumn) = value
            End Set
        End Property

        Public Property PassBemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.PassBemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassBemarkning' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.PassBemarkningColumn) = value
            End Set
        End Property

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePlannerKoreListe.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePlannerKoreListe.PassagerIDColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.PrisColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListe.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'PlannerKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListe.StatusColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PlannerKoreListeChaufforRow
        Inherits Global.System.Data.DataRow

        Private tablePlannerKoreListeChauffor As PlannerKoreListeChaufforDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlannerKoreListeChauffor = CType(Me.Table,PlannerKoreListeChaufforDataTable)
        End Sub

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.KundeNavnColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tablePlannerKoreListeChauffor.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.BemarkningColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.BemærkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.BagageColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.VagtTekstColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.AntalPassagererColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlannerKoreListeChauffor.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'PlannerKoreListeChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlannerKoreListeChauffor.StatusColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UgePlanKoreListeRow
        Inherits Global.System.Data.DataRow

        Private tableUgePlanKoreListe As UgePlanKoreListeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUgePlanKoreListe = CType(Me.Table,UgePlanKoreListeDataTable)
        End Sub

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.KundeNavnColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.KoreTurIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurID' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.BemarkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.BagageColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.AntalPassagererColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.StartDatoColumn) = value
            End Set
        End Property

        Public Property SlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.SlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlutDato' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.SlutDatoColumn) = value
            End Set
        End Property

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableUgePlanKoreListe.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.PassagerIDColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.PrisColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.StatusColumn) = value
            End Set
        End Property

        Public Property parmDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.parmDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parmDato' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.parmDatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUgePlanKoreListe.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'UgePlanKoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgePlanKoreListe.KoreUgerColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KoreListeRow
        Inherits Global.System.Data.DataRow

        Private tableKoreListe As KoreListeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoreListe = CType(Me.Table,KoreListeDataTable)
        End Sub

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.DatoColumn) = value
            End Set
        End Property

        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.VognNummerColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.KundeNavnColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.KoreTurIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurID' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property KundeID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.KundeIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeID' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.KundeIDColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.BemarkningColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.BemærkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreListe.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'KoreListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreListe.BagageColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PlannerKoreListeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlannerKoreListeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlannerKoreListeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
