Option Compare Text

Partial Public Class dsKundeKortEdit
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KunderDataTable
        Inherits Global.System.Data.TypedTableBase(Of KunderRow)
        
        Private columnKundeID As Global.System.Data.DataColumn
        
        Private columnKundeNummer As Global.System.Data.DataColumn
        
        Private columnKundeNavn As Global.System.Data.DataColumn
        
        Private columnKundeAdresse1 As Global.System.Data.DataColumn
        
        Private columnKundeAdresse2 As Global.System.Data.DataColumn
        
        Private columnKundePostNr As Global.System.Data.DataColumn
        
        Private columnKundeTelefon1 As Global.System.Data.DataColumn
        
        Private columnKundeTelefon2 As Global.System.Data.DataColumn
        
        Private columnKundeTelefon3 As Global.System.Data.DataColumn
        
        Private columnKundeTelefon4 As Global.System.Data.DataColumn
        
        Private columnTelefonLabel1 As Global.System.Data.DataColumn
        
        Private columnTelefonLabel2 As Global.System.Data.DataColumn
        
        Private columnTelefonLabel3 As Global.System.Data.DataColumn
        
        Private columnTelefonLabel4 As Global.System.Data.DataColumn
        
        Private columnRekvirentIdent As Global.System.Data.DataColumn
        
        Private columnSagsbehandler As Global.System.Data.DataColumn
        
        Private columnAktiv As Global.System.Data.DataColumn
        
        Private columnBemarkning As Global.System.Data.DataColumn
        
        Private columnAfhAdresse As Global.System.Data.DataColumn
        
        Private columnAflAdresse As Global.System.Data.DataColumn
        
        Private columnKommuneNr As Global.System.Data.DataColumn
        
        Private columnBagage As Global.System.Data.DataColumn
        
        Private columnFodselsDag As Global.System.Data.DataColumn
        
        Private columnOpdeling As Global.System.Data.DataColumn
        
        Private columnKundeType As Global.System.Data.DataColumn
        
        Private columnStartDato As Global.System.Data.DataColumn
        
        Private columnSlutDato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FodselsDagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFodselsDag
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
        Public ReadOnly Property KundeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property StartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlutDato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KunderRow
            Get
                Return CType(Me.Rows(index),KunderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KunderRowChanging As KunderRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KunderRowChanged As KunderRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KunderRowDeleting As KunderRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event KunderRowDeleted As KunderRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddKunderRow(ByVal row As KunderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddKunderRow( _
                    ByVal KundeNummer As String,  _
                    ByVal KundeNavn As String,  _
                    ByVal KundeAdresse1 As String,  _
                    ByVal KundeAdresse2 As String,  _
                    ByVal KundePostNr As String,  _
                    ByVal KundeTelefon1 As String,  _
                    ByVal KundeTelefon2 As String,  _
                    ByVal KundeTelefon3 As String,  _
                    ByVal KundeTelefon4 As String,  _
                    ByVal TelefonLabel1 As String,  _
                    ByVal TelefonLabel2 As String,  _
                    ByVal TelefonLabel3 As String,  _
                    ByVal TelefonLabel4 As String,  _
                    ByVal RekvirentIdent As Long,  _
                    ByVal Sagsbehandler As String,  _
                    ByVal Aktiv As Boolean,  _
                    ByVal Bemarkning As String,  _
                    ByVal AfhAdresse As String,  _
                    ByVal AflAdresse As String,  _
                    ByVal KommuneNr As String,  _
                    ByVal Bagage As String,  _
                    ByVal FodselsDag As Date,  _
                    ByVal Opdeling As Integer,  _
                    ByVal KundeType As Integer,  _
                    ByVal StartDato As Date,  _
                    ByVal SlutDato As Date) As KunderRow
            Dim rowKunderRow As KunderRow = CType(Me.NewRow,KunderRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KundeNummer, KundeNavn, KundeAdresse1, KundeAdresse2, KundePostNr, KundeTelefon1, KundeTelefon2, KundeTelefon3, KundeTelefon4, TelefonLabel1, TelefonLabel2, TelefonLabel3, TelefonLabel4, RekvirentIdent, Sagsbehandler, Aktiv, Bemarkning, AfhAdresse, AflAdresse, KommuneNr, Bagage, FodselsDag, Opdeling, KundeType, StartDato, SlutDato}
            rowKunderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKunderRow)
            Return rowKunderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByKundeID(ByVal KundeID As Long) As KunderRow
            Return CType(Me.Rows.Find(New Object() {KundeID}),KunderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KunderDataTable = CType(MyBase.Clone,KunderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KunderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKundeID = MyBase.Columns("KundeID")
            Me.columnKundeNummer = MyBase.Columns("KundeNummer")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnKundeAdresse1 = MyBase.Columns("KundeAdresse1")
            Me.columnKundeAdresse2 = MyBase.Columns("KundeAdresse2")
            Me.columnKundePostNr = MyBase.Columns("KundePostNr")
            Me.columnKundeTelefon1 = MyBase.Columns("KundeTelefon1")
            Me.columnKundeTelefon2 = MyBase.Columns("KundeTelefon2")
            Me.columnKundeTelefon3 = MyBase.Columns("KundeTelefon3")
            Me.columnKundeTelefon4 = MyBase.Columns("KundeTelefon4")
            Me.columnTelefonLabel1 = MyBase.Columns("TelefonLabel1")
            Me.columnTelefonLabel2 = MyBase.Columns("TelefonLabel2")
            Me.columnTelefonLabel3 = MyBase.Columns("TelefonLabel3")
            Me.columnTelefonLabel4 = MyBase.Columns("TelefonLabel4")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnSagsbehandler = MyBase.Columns("Sagsbehandler")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnAfhAdresse = MyBase.Columns("AfhAdresse")
            Me.columnAflAdresse = MyBase.Columns("AflAdresse")
            Me.columnKommuneNr = MyBase.Columns("KommuneNr")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnFodselsDag = MyBase.Columns("FodselsDag")
            Me.columnOpdeling = MyBase.Columns("Opdeling")
            Me.columnKundeType = MyBase.Columns("KundeType")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSlutDato = MyBase.Columns("SlutDato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKundeID = New Global.System.Data.DataColumn("KundeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeID)
            Me.columnKundeNummer = New Global.System.Data.DataColumn("KundeNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNummer)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnKundeAdresse1 = New Global.System.Data.DataColumn("KundeAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeAdresse1)
            Me.columnKundeAdresse2 = New Global.System.Data.DataColumn("KundeAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeAdresse2)
            Me.columnKundePostNr = New Global.System.Data.DataColumn("KundePostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundePostNr)
            Me.columnKundeTelefon1 = New Global.System.Data.DataColumn("KundeTelefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeTelefon1)
            Me.columnKundeTelefon2 = New Global.System.Data.DataColumn("KundeTelefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeTelefon2)
            Me.columnKundeTelefon3 = New Global.System.Data.DataColumn("KundeTelefon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeTelefon3)
            Me.columnKundeTelefon4 = New Global.System.Data.DataColumn("KundeTelefon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeTelefon4)
            Me.columnTelefonLabel1 = New Global.System.Data.DataColumn("TelefonLabel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonLabel1)
            Me.columnTelefonLabel2 = New Global.System.Data.DataColumn("TelefonLabel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonLabel2)
            Me.columnTelefonLabel3 = New Global.System.Data.DataColumn("TelefonLabel3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonLabel3)
            Me.columnTelefonLabel4 = New Global.System.Data.DataColumn("TelefonLabel4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonLabel4)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnSagsbehandler = New Global.System.Data.DataColumn("Sagsbehandler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagsbehandler)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnAfhAdresse = New Global.System.Data.DataColumn("AfhAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfhAdresse)
            Me.columnAflAdresse = New Global.System.Data.DataColumn("AflAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflAdresse)
            Me.columnKommuneNr = New Global.System.Data.DataColumn("KommuneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommuneNr)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnFodselsDag = New Global.System.Data.DataColumn("FodselsDag", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFodselsDag)
            Me.columnOpdeling = New Global.System.Data.DataColumn("Opdeling", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpdeling)
            Me.columnKundeType = New Global.System.Data.DataColumn("KundeType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeType)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSlutDato = New Global.System.Data.DataColumn("SlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundeID}, true))
            Me.columnKundeID.AutoIncrement = true
            Me.columnKundeID.AutoIncrementSeed = -1
            Me.columnKundeID.AutoIncrementStep = -1
            Me.columnKundeID.AllowDBNull = false
            Me.columnKundeID.ReadOnly = true
            Me.columnKundeID.Unique = true
            Me.columnKundeNummer.MaxLength = 6
            Me.columnKundeNavn.MaxLength = 50
            Me.columnKundeAdresse1.MaxLength = 50
            Me.columnKundeAdresse2.MaxLength = 50
            Me.columnKundePostNr.MaxLength = 4
            Me.columnKundeTelefon1.MaxLength = 11
            Me.columnKundeTelefon2.MaxLength = 11
            Me.columnKundeTelefon3.MaxLength = 11
            Me.columnKundeTelefon4.MaxLength = 11
            Me.columnTelefonLabel1.MaxLength = 20
            Me.columnTelefonLabel2.MaxLength = 20
            Me.columnTelefonLabel3.MaxLength = 20
            Me.columnTelefonLabel4.MaxLength = 20
            Me.columnSagsbehandler.MaxLength = 6
            Me.columnBemarkning.MaxLength = 256
            Me.columnAfhAdresse.MaxLength = 100
            Me.columnAflAdresse.MaxLength = 100
            Me.columnKommuneNr.MaxLength = 3
            Me.columnBagage.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewKunderRow() As KunderRow
            Return CType(Me.NewRow,KunderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KunderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KunderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KunderRowChangedEvent) Is Nothing) Then
                RaiseEvent KunderRowChanged(Me, New KunderRowChangeEvent(CType(e.Row,KunderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KunderRowChangingEvent) Is Nothing) Then
                RaiseEvent KunderRowChanging(Me, New KunderRowChangeEvent(CType(e.Row,KunderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KunderRowDeletedEvent) Is Nothing) Then
                RaiseEvent KunderRowDeleted(Me, New KunderRowChangeEvent(CType(e.Row,KunderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KunderRowDeletingEvent) Is Nothing) Then
                RaiseEvent KunderRowDeleting(Me, New KunderRowChangeEvent(CType(e.Row,KunderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveKunderRow(ByVal row As KunderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsKundeKortEdit = New dsKundeKortEdit()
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
            attribute2.FixedValue = "KunderDataTable"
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
    Partial Public Class KommunerDataTable
        Inherits Global.System.Data.TypedTableBase(Of KommunerRow)
        
        Private columnKommuneNr As Global.System.Data.DataColumn
        
        Private columnKommuneNavn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kommuner"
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
        Public ReadOnly Property KommuneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KommuneNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNavn
            End Get
        End Property
        
    End Class
    
End Class
