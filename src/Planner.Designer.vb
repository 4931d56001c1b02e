Option Strict Off
Option Explicit On

Partial Public Class Planner
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoesePassagererDataTable
        Inherits Global.System.Data.TypedTableBase(Of LoesePassagererRow)
        
        Private columnPassagerID As Global.System.Data.DataColumn
        
        Private columnKoreTurIdent As Global.System.Data.DataColumn
        
        Private columnKorselIdent As Global.System.Data.DataColumn
        
        Private columnMasterPassagerIdent As Global.System.Data.DataColumn
        
        Private columnDato As Global.System.Data.DataColumn
        
        Private columnAutoType As Global.System.Data.DataColumn
        
        Private columnAutoDato As Global.System.Data.DataColumn
        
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
        
        Private columnKoreUger As Global.System.Data.DataColumn
        
        Private columnStatus1 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoesePassagererRowChanged As LoesePassagererRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoesePassagererRowDeleting As LoesePassagererRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoesePassagererRowDeleted As LoesePassagererRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddLoesePassagererRow(ByVal row As LoesePassagererRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddLoesePassagererRow( _
                    ByVal KoreTurIdent As Long,  _
                    ByVal KorselIdent As Long,  _
                    ByVal MasterPassagerIdent As Long,  _
                    ByVal Dato As Date,  _
                    ByVal AutoType As Integer,  _
                    ByVal AutoDato As Date,  _
                    ByVal RekvirentIdent As Long,  _
                    ByVal KundeIdent As Long,  _
                    ByVal AntalPassagerer As Short,  _
                    ByVal Status As Boolean,  _
                    ByVal AfgangTid As String,  _
                    ByVal AnkomstTid As String,  _
                    ByVal Afgangsted As String,  _
                    ByVal AnkomstSted As String,  _
                    ByVal Bemærkning As String,  _
                    ByVal Distance As Decimal,  _
                    ByVal Pris As Decimal,  _
                    ByVal Gruppe As Long,  _
                    ByVal Bagage As String,  _
                    ByVal KundeNummer As String,  _
                    ByVal KundeNavn As String,  _
                    ByVal KoreUger As Integer,  _
                    ByVal Status1 As Integer) As LoesePassagererRow
            Dim rowLoesePassagererRow As LoesePassagererRow = CType(Me.NewRow,LoesePassagererRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KoreTurIdent, KorselIdent, MasterPassagerIdent, Dato, AutoType, AutoDato, RekvirentIdent, KundeIdent, AntalPassagerer, Status, AfgangTid, AnkomstTid, Afgangsted, AnkomstSted, Bemærkning, Distance, Pris, Gruppe, Bagage, KundeNummer, KundeNavn, KoreUger, Status1}
            rowLoesePassagererRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLoesePassagererRow)
            Return rowLoesePassagererRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByPassagerID(ByVal PassagerID As Long) As LoesePassagererRow
            Return CType(Me.Rows.Find(New Object() {PassagerID}),LoesePassagererRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LoesePassagererDataTable = CType(MyBase.Clone,LoesePassagererDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LoesePassagererDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnAutoDato = MyBase.Columns("AutoDato")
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
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnStatus1 = MyBase.Columns("Status1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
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
            Me.columnStatus1.Caption = "Status"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewLoesePassagererRow() As LoesePassagererRow
            Return CType(Me.NewRow,LoesePassagererRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LoesePassagererRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LoesePassagererRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LoesePassagererRowChangedEvent) Is Nothing) Then
                RaiseEvent LoesePassagererRowChanged(Me, New LoesePassagererRowChangeEvent(CType(e.Row,LoesePassagererRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LoesePassagererRowChangingEvent) Is Nothing) Then
                RaiseEvent LoesePassagererRowChanging(Me, New LoesePassagererRowChangeEvent(CType(e.Row,LoesePassagererRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LoesePassagererRowDeletedEvent) Is Nothing) Then
                RaiseEvent LoesePassagererRowDeleted(Me, New LoesePassagererRowChangeEvent(CType(e.Row,LoesePassagererRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LoesePassagererRowDeletingEvent) Is Nothing) Then
                RaiseEvent LoesePassagererRowDeleting(Me, New LoesePassagererRowChangeEvent(CType(e.Row,LoesePassagererRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveLoesePassagererRow(ByVal row As LoesePassagererRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Planner = New Planner()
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
            attribute2.FixedValue = "LoesePassagererDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VogneRow
        Inherits Global.System.Data.DataRow
        
        Private tableVogne As VogneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVogne = CType(Me.Table,VogneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VognID() As Integer
            Get
                Return CType(Me(Me.tableVogne.VognIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVogne.VognIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVogne.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktiv' in table 'Vogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVogne.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsVognNull() As Boolean
            Return Me.IsNull(Me.tableVogne.VognColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetVognNull()
            Me(Me.tableVogne.VognColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsAktivNull() As Boolean
            Return Me.IsNull(Me.tableVogne.AktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetAktivNull()
            Me(Me.tableVogne.AktivColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanRow
        Inherits Global.System.Data.DataRow
        
        Private tableKorePlan As KorePlanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKorePlan = CType(Me.Table,KorePlanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKorePlan.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlan.KoreTurIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
    End Class
    
End Class

Partial Public Class Planner
    Private tableKunder As KunderDataTable

    Private tableLoesePassagerer As LoesePassagererDataTable

    Private tableVogne As VogneDataTable

    Private tableKorePlan As KorePlanDataTable

    Private tablePassagerer As PassagererDataTable

    Private tableVagter As VagterDataTable

    Private relationKoreTur_Passagerer As Global.System.Data.DataRelation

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
    Public ReadOnly Property Kunder() As KunderDataTable
        Get
            Return Me.tableKunder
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
    Public ReadOnly Property KorePlan() As KorePlanDataTable
        Get
            Return Me.tableKorePlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Passagerer() As PassagererDataTable
        Get
            Return Me.tablePassagerer
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vagter() As VagterDataTable
        Get
            Return Me.tableVagter
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Planner = CType(MyBase.Clone,Planner)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKunder = CType(MyBase.Tables("Kunder"),KunderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunder) Is Nothing) Then
                Me.tableKunder.InitVars
            End If
        End If
        Me.tableLoesePassagerer = CType(MyBase.Tables("LoesePassagerer"),LoesePassagererDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoesePassagerer) Is Nothing) Then
                Me.tableLoesePassagerer.InitVars
            End If
        End If
        Me.tableVogne = CType(MyBase.Tables("Vogne"),VogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVogne) Is Nothing) Then
                Me.tableVogne.InitVars
            End If
        End If
        Me.tableKorePlan = CType(MyBase.Tables("KorePlan"),KorePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlan) Is Nothing) Then
                Me.tableKorePlan.InitVars
            End If
        End If
        Me.tablePassagerer = CType(MyBase.Tables("Passagerer"),PassagererDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassagerer) Is Nothing) Then
                Me.tablePassagerer.InitVars
            End If
        End If
        Me.tableVagter = CType(MyBase.Tables("Vagter"),VagterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagter) Is Nothing) Then
                Me.tableVagter.InitVars
            End If
        End If
        Me.relationKoreTur_Passagerer = Me.Relations("KoreTur_Passagerer")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "Planner"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Planner.xsd"
        Me.EnforceConstraints = true
        Me.tableKunder = New KunderDataTable()
        MyBase.Tables.Add(Me.tableKunder)
        Me.tableLoesePassagerer = New LoesePassagererDataTable()
        MyBase.Tables.Add(Me.tableLoesePassagerer)
        Me.tableVogne = New VogneDataTable()
        MyBase.Tables.Add(Me.tableVogne)
        Me.tableKorePlan = New KorePlanDataTable()
        MyBase.Tables.Add(Me.tableKorePlan)
        Me.tablePassagerer = New PassagererDataTable()
        MyBase.Tables.Add(Me.tablePassagerer)
        Me.tableVagter = New VagterDataTable()
        MyBase.Tables.Add(Me.tableVagter)
        Me.relationKoreTur_Passagerer = New Global.System.Data.DataRelation("KoreTur_Passagerer", New Global.System.Data.DataColumn() {Me.tableKorePlan.KoreTurIDColumn}, New Global.System.Data.DataColumn() {Me.tablePassagerer.KoreTurIdentColumn}, false)
        Me.Relations.Add(Me.relationKoreTur_Passagerer)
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

    Public Delegate Sub KunderRowChangeEventHandler(ByVal sender As Object, ByVal e As KunderRowChangeEvent)

    Public Delegate Sub LoesePassagererRowChangeEventHandler(ByVal sender As Object, ByVal e As LoesePassagererRowChangeEvent)

    Public Delegate Sub KorePlanRowChangeEventHandler(ByVal sender As Object, ByVal e As KorePlanRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KunderDataTable
        Inherits Global.System.Data.TypedTableBase(Of KunderRow)

        Private columnKundeID As Global.System.Data.DataColumn

        Private columnNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Kunder"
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

        Public ReadOnly Property KundeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeID
            End Get
        End Property

        Public ReadOnly Property NavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KunderRow
            Get
                Return CType(Me.Rows(index),KunderRow)
            End Get
        End Property

        Public Event KunderRowChanging As KunderRowChangeEventHandler

        Public Event KunderRowChanged As KunderRowChangeEventHandler

        Public Event KunderRowDeleting As KunderRowChangeEventHandler

        Public Event KunderRowDeleted As KunderRowChangeEventHandler

        Public Function FindByKundeID(ByVal KundeID As Long) As KunderRow
            Return CType(Me.Rows.Find(New Object() {KundeID}),KunderRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KunderDataTable = CType(MyBase.Clone,KunderDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KunderDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKundeID = MyBase.Columns("KundeID")
            Me.columnNavn = MyBase.Columns("Navn")
        End Sub

        Private Sub InitClass()
            Me.columnKundeID = New Global.System.Data.DataColumn("KundeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeID)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundeID}, true))
            Me.columnKundeID.AutoIncrement = true
            Me.columnKundeID.AutoIncrementSeed = -1
            Me.columnKundeID.AutoIncrementStep = -1
            Me.columnKundeID.AllowDBNull = false
            Me.columnKundeID.ReadOnly = true
            Me.columnKundeID.Unique = true
            Me.columnNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KunderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KunderRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LoesePassagererDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "LoesePassagerer"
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

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property Status1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus1
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LoesePassagererRow
            Get
                Return CType(Me.Rows(index),LoesePassagererRow)
            End Get
        End Property

        Public Event LoesePassagererRowChanging As LoesePassagererRowChangeEventHandler

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VogneDataTable
        Inherits Global.System.Data.TypedTableBase(Of VogneRow)

        Private columnVognID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnAktiv As Global.System.Data.DataColumn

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

        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VogneRow
            Get
                Return CType(Me.Rows(index),VogneRow)
            End Get
        End Property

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
            Me.columnAktiv = MyBase.Columns("Aktiv")
        End Sub

        Private Sub InitClass()
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVognID}, true))
            Me.columnVognID.AutoIncrement = true
            Me.columnVognID.AutoIncrementSeed = -1
            Me.columnVognID.AutoIncrementStep = -1
            Me.columnVognID.AllowDBNull = false
            Me.columnVognID.ReadOnly = true
            Me.columnVognID.Unique = true
            Me.columnVogn.MaxLength = 50
        End Sub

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
    Partial Public Class KorePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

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

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KorePlanRow
            Get
                Return CType(Me.Rows(index),KorePlanRow)
            End Get
        End Property

        Public Event KorePlanRowChanging As KorePlanRowChangeEventHandler

        Public Event KorePlanRowChanged As KorePlanRowChangeEventHandler

        Public Event KorePlanRowDeleting As KorePlanRowChangeEventHandler

        Public Event KorePlanRowDeleted As KorePlanRowChangeEventHandler

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KorePlanDataTable = CType(MyBase.Clone,KorePlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KorePlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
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
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KorePlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KorePlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PassagererDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassagererRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Passagerer"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PassagererRow
            Get
                Return CType(Me.Rows(index),PassagererRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassagererDataTable = CType(MyBase.Clone,PassagererDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassagererDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKoreTurIdent.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassagererRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassagererRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagterDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagterRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnVagtTekst As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vagter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VagtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtID
            End Get
        End Property

        Public ReadOnly Property VagtTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTekst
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
            Me.columnVagtID = MyBase.Columns("VagtID")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AutoIncrement = true
            Me.columnVagtID.AutoIncrementSeed = -1
            Me.columnVagtID.AutoIncrementStep = -1
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.ReadOnly = true
            Me.columnVagtID.Unique = true
            Me.columnVagtTekst.MaxLength = 16
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagterRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KunderRow
        Inherits Global.System.Data.DataRow

        Private tableKunder As KunderDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKunder = CType(Me.Table,KunderDataTable)
        End Sub

        Public Property KundeID() As Long
            Get
                Return CType(Me(Me.tableKunder.KundeIDColumn),Long)
            End Get
            Set
                Me(Me.tableKunder.KundeIDColumn) = value
            End Set
        End Property

        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.NavnColumn) = value
            End Set
        End Property

        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tableKunder.NavnColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LoesePassagererRow
        Inherits Global.System.Data.DataRow

        Private tableLoesePassagerer As LoesePassagererDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLoesePassagerer = CType(Me.Table,LoesePassagererDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableLoesePassagerer.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableLoesePassagerer.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableLoesePassagerer.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableLoesePassagerer.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.AutoTypeColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.StatusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.KundeNavnColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoesePassagerer.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'LoesePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoesePassagerer.KoreUgerColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanRow

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PassagererRow
        Inherits Global.System.Data.DataRow

        Private tablePassagerer As PassagererDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassagerer = CType(Me.Table,PassagererDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePassagerer.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePassagerer.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tablePassagerer.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tablePassagerer.KoreTurIdentColumn) = value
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

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableVagter.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVagter.VagtIDColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagter.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'Vagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagter.VagtTekstColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KunderRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KunderRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KunderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class LoesePassagererRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LoesePassagererRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LoesePassagererRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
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
