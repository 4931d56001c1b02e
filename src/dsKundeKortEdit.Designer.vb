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

Partial Public Class dsKundeKortEdit
    Private tableKunder As KunderDataTable

    Private tableKommuner As KommunerDataTable

    Private tableClearPassager As ClearPassagerDataTable

    Private tableKundeType As KundeTypeDataTable

    Private tableRekvirent As RekvirentDataTable

    Private tablePostNr As PostNrDataTable

    Private tableOpdeling As OpdelingDataTable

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
    Public ReadOnly Property Kommuner() As KommunerDataTable
        Get
            Return Me.tableKommuner
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KundeType() As KundeTypeDataTable
        Get
            Return Me.tableKundeType
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rekvirent() As RekvirentDataTable
        Get
            Return Me.tableRekvirent
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PostNr() As PostNrDataTable
        Get
            Return Me.tablePostNr
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Opdeling() As OpdelingDataTable
        Get
            Return Me.tableOpdeling
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKundeKortEdit = CType(MyBase.Clone,dsKundeKortEdit)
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
        Me.tableKommuner = CType(MyBase.Tables("Kommuner"),KommunerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKommuner) Is Nothing) Then
                Me.tableKommuner.InitVars
            End If
        End If
        Me.tableClearPassager = CType(MyBase.Tables("ClearPassager"),ClearPassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClearPassager) Is Nothing) Then
                Me.tableClearPassager.InitVars
            End If
        End If
        Me.tableKundeType = CType(MyBase.Tables("KundeType"),KundeTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundeType) Is Nothing) Then
                Me.tableKundeType.InitVars
            End If
        End If
        Me.tableRekvirent = CType(MyBase.Tables("Rekvirent"),RekvirentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirent) Is Nothing) Then
                Me.tableRekvirent.InitVars
            End If
        End If
        Me.tablePostNr = CType(MyBase.Tables("PostNr"),PostNrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostNr) Is Nothing) Then
                Me.tablePostNr.InitVars
            End If
        End If
        Me.tableOpdeling = CType(MyBase.Tables("Opdeling"),OpdelingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpdeling) Is Nothing) Then
                Me.tableOpdeling.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKundeKortEdit"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKundeKortEdit.xsd"
        Me.EnforceConstraints = true
        Me.tableKunder = New KunderDataTable()
        MyBase.Tables.Add(Me.tableKunder)
        Me.tableKommuner = New KommunerDataTable()
        MyBase.Tables.Add(Me.tableKommuner)
        Me.tableClearPassager = New ClearPassagerDataTable()
        MyBase.Tables.Add(Me.tableClearPassager)
        Me.tableKundeType = New KundeTypeDataTable()
        MyBase.Tables.Add(Me.tableKundeType)
        Me.tableRekvirent = New RekvirentDataTable()
        MyBase.Tables.Add(Me.tableRekvirent)
        Me.tablePostNr = New PostNrDataTable()
        MyBase.Tables.Add(Me.tablePostNr)
        Me.tableOpdeling = New OpdelingDataTable()
        MyBase.Tables.Add(Me.tableOpdeling)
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KunderDataTable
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

        Public ReadOnly Property KundeAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeAdresse1
            End Get
        End Property

        Public ReadOnly Property KundeAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeAdresse2
            End Get
        End Property

        Public ReadOnly Property KundePostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundePostNr
            End Get
        End Property

        Public ReadOnly Property KundeTelefon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeTelefon1
            End Get
        End Property

        Public ReadOnly Property KundeTelefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeTelefon2
            End Get
        End Property

        Public ReadOnly Property KundeTelefon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeTelefon3
            End Get
        End Property

        Public ReadOnly Property KundeTelefon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeTelefon4
            End Get
        End Property

        Public ReadOnly Property TelefonLabel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonLabel1
            End Get
        End Property

        Public ReadOnly Property TelefonLabel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonLabel2
            End Get
        End Property

        Public ReadOnly Property TelefonLabel3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonLabel3
            End Get
        End Property

        Public ReadOnly Property TelefonLabel4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonLabel4
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property SagsbehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagsbehandler
            End Get
        End Property

        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
            End Get
        End Property

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property AfhAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfhAdresse
            End Get
        End Property

        Public ReadOnly Property AflAdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflAdresse
            End Get
        End Property

        Public ReadOnly Property KommuneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNr
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KommunerDataTable

        Public Default ReadOnly Property Item(ByVal index As Integer) As KommunerRow
            Get
                Return CType(Me.Rows(index),KommunerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KommunerDataTable = CType(MyBase.Clone,KommunerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KommunerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKommuneNr = MyBase.Columns("KommuneNr")
            Me.columnKommuneNavn = MyBase.Columns("KommuneNavn")
        End Sub

        Private Sub InitClass()
            Me.columnKommuneNr = New Global.System.Data.DataColumn("KommuneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommuneNr)
            Me.columnKommuneNavn = New Global.System.Data.DataColumn("KommuneNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommuneNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKommuneNr}, true))
            Me.columnKommuneNr.AllowDBNull = false
            Me.columnKommuneNr.Unique = true
            Me.columnKommuneNr.MaxLength = 3
            Me.columnKommuneNavn.MaxLength = 36
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KommunerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KommunerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ClearPassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClearPassagerRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ClearPassager"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ClearPassagerRow
            Get
                Return CType(Me.Rows(index),ClearPassagerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClearPassagerDataTable = CType(MyBase.Clone,ClearPassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClearPassagerDataTable()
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
            Return New ClearPassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClearPassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KundeTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundeTypeRow)

        Private columnKundeTypeID As Global.System.Data.DataColumn

        Private columnKundeType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KundeType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KundeTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeTypeID
            End Get
        End Property

        Public ReadOnly Property KundeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KundeTypeRow
            Get
                Return CType(Me.Rows(index),KundeTypeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KundeTypeDataTable = CType(MyBase.Clone,KundeTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KundeTypeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKundeTypeID = MyBase.Columns("KundeTypeID")
            Me.columnKundeType = MyBase.Columns("KundeType")
        End Sub

        Private Sub InitClass()
            Me.columnKundeTypeID = New Global.System.Data.DataColumn("KundeTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeTypeID)
            Me.columnKundeType = New Global.System.Data.DataColumn("KundeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundeTypeID}, true))
            Me.columnKundeTypeID.AllowDBNull = false
            Me.columnKundeTypeID.Unique = true
            Me.columnKundeType.MaxLength = 32
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KundeTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KundeTypeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Rekvirent"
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

        Public ReadOnly Property RekvirentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentID
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentRow
            Get
                Return CType(Me.Rows(index),RekvirentRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvirentDataTable = CType(MyBase.Clone,RekvirentDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvirentDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRekvirentID = MyBase.Columns("RekvirentID")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
            Me.columnRekvirentNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvirentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvirentRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PostNrDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostNrRow)

        Private columnPostNr As Global.System.Data.DataColumn

        Private columnByNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PostNr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostNr
            End Get
        End Property

        Public ReadOnly Property ByNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PostNrRow
            Get
                Return CType(Me.Rows(index),PostNrRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PostNrDataTable = CType(MyBase.Clone,PostNrDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostNrDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPostNr = MyBase.Columns("PostNr")
            Me.columnByNavn = MyBase.Columns("ByNavn")
        End Sub

        Private Sub InitClass()
            Me.columnPostNr = New Global.System.Data.DataColumn("PostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostNr)
            Me.columnByNavn = New Global.System.Data.DataColumn("ByNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostNr}, true))
            Me.columnPostNr.AllowDBNull = false
            Me.columnPostNr.Unique = true
            Me.columnPostNr.MaxLength = 4
            Me.columnByNavn.MaxLength = 255
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostNrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostNrRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OpdelingDataTable
        Inherits Global.System.Data.TypedTableBase(Of OpdelingRow)

        Private columnOpdelingID As Global.System.Data.DataColumn

        Private columnOpdeling As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Opdeling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property OpdelingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpdelingID
            End Get
        End Property

        Public ReadOnly Property OpdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpdeling
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OpdelingRow
            Get
                Return CType(Me.Rows(index),OpdelingRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OpdelingDataTable = CType(MyBase.Clone,OpdelingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OpdelingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOpdelingID = MyBase.Columns("OpdelingID")
            Me.columnOpdeling = MyBase.Columns("Opdeling")
        End Sub

        Private Sub InitClass()
            Me.columnOpdelingID = New Global.System.Data.DataColumn("OpdelingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpdelingID)
            Me.columnOpdeling = New Global.System.Data.DataColumn("Opdeling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpdeling)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOpdelingID}, true))
            Me.columnOpdelingID.AllowDBNull = false
            Me.columnOpdelingID.Unique = true
            Me.columnOpdeling.MaxLength = 20
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OpdelingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OpdelingRow)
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

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                If Me.IsNull(Me.tableKunder.KundeNavnColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableKunder.KundeNavnColumn),String)
                End If
            End Get
            Set
                Me(Me.tableKunder.KundeNavnColumn) = value
            End Set
        End Property

        Public Property KundeAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeAdresse2' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeAdresse2Column) = value
            End Set
        End Property

        Public Property KundePostNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundePostNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundePostNr' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundePostNrColumn) = value
            End Set
        End Property

        Public Property KundeTelefon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeTelefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeTelefon1' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeTelefon1Column) = value
            End Set
        End Property

        Public Property KundeTelefon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeTelefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeTelefon2' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeTelefon2Column) = value
            End Set
        End Property

        Public Property KundeTelefon3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeTelefon3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeTelefon3' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeTelefon3Column) = value
            End Set
        End Property

        Public Property KundeTelefon4() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeTelefon4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeTelefon4' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeTelefon4Column) = value
            End Set
        End Property

        Public Property TelefonLabel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.TelefonLabel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonLabel1' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.TelefonLabel1Column) = value
            End Set
        End Property

        Public Property TelefonLabel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.TelefonLabel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonLabel2' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.TelefonLabel2Column) = value
            End Set
        End Property

        Public Property TelefonLabel4() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.TelefonLabel4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonLabel4' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.TelefonLabel4Column) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property Sagsbehandler() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.SagsbehandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sagsbehandler' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.SagsbehandlerColumn) = value
            End Set
        End Property

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.BemarkningColumn) = value
            End Set
        End Property

        Public Property AfhAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.AfhAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfhAdresse' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.AfhAdresseColumn) = value
            End Set
        End Property

        Public Property AflAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.AflAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AflAdresse' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.AflAdresseColumn) = value
            End Set
        End Property

        Public Property KommuneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KommuneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KommuneNr' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KommuneNrColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.BagageColumn) = value
            End Set
        End Property

        Public Property FodselsDag() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKunder.FodselsDagColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FodselsDag' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.FodselsDagColumn) = value
            End Set
        End Property

        Public Property Opdeling() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKunder.OpdelingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opdeling' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.OpdelingColumn) = value
            End Set
        End Property

        Public Property KundeType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeType' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeTypeColumn) = value
            End Set
        End Property

        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKunder.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.StartDatoColumn) = value
            End Set
        End Property

        Public Property SlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKunder.SlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlutDato' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.SlutDatoColumn) = value
            End Set
        End Property

        Public Function IsKundePostNrNull() As Boolean
            Return Me.IsNull(Me.tableKunder.KundePostNrColumn)
        End Function

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKunder.RekvirentIdentColumn)
        End Function

        Public Function IsKommuneNrNull() As Boolean
            Return Me.IsNull(Me.tableKunder.KommuneNrColumn)
        End Function

        Public Sub SetKommuneNrNull()
            Me(Me.tableKunder.KommuneNrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFodselsDagNull() As Boolean
            Return Me.IsNull(Me.tableKunder.FodselsDagColumn)
        End Function

        Public Sub SetFodselsDagNull()
            Me(Me.tableKunder.FodselsDagColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStartDatoNull() As Boolean
            Return Me.IsNull(Me.tableKunder.StartDatoColumn)
        End Function

        Public Function IsSlutDatoNull() As Boolean
            Return Me.IsNull(Me.tableKunder.SlutDatoColumn)
        End Function

        Public Sub SetSlutDatoNull()
            Me(Me.tableKunder.SlutDatoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KommunerRow
        Inherits Global.System.Data.DataRow

        Private tableKommuner As KommunerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKommuner = CType(Me.Table,KommunerDataTable)
        End Sub

        Public Property KommuneNr() As String
            Get
                Return CType(Me(Me.tableKommuner.KommuneNrColumn),String)
            End Get
            Set
                Me(Me.tableKommuner.KommuneNrColumn) = value
            End Set
        End Property

        Public Property KommuneNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKommuner.KommuneNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KommuneNavn' in table 'Kommuner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKommuner.KommuneNavnColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClearPassagerRow
        Inherits Global.System.Data.DataRow

        Private tableClearPassager As ClearPassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClearPassager = CType(Me.Table,ClearPassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableClearPassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableClearPassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableClearPassager.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableClearPassager.KoreTurIdentColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KundeTypeRow
        Inherits Global.System.Data.DataRow

        Private tableKundeType As KundeTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKundeType = CType(Me.Table,KundeTypeDataTable)
        End Sub

        Public Property KundeTypeID() As Integer
            Get
                Return CType(Me(Me.tableKundeType.KundeTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableKundeType.KundeTypeIDColumn) = value
            End Set
        End Property

        Public Property KundeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeType.KundeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeType' in table 'KundeType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeType.KundeTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvirentRow
        Inherits Global.System.Data.DataRow

        Private tableRekvirent As RekvirentDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvirent = CType(Me.Table,RekvirentDataTable)
        End Sub

        Public Property RekvirentID() As Long
            Get
                Return CType(Me(Me.tableRekvirent.RekvirentIDColumn),Long)
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentIDColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentNavnColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PostNrRow
        Inherits Global.System.Data.DataRow

        Private tablePostNr As PostNrDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostNr = CType(Me.Table,PostNrDataTable)
        End Sub

        Public Property PostNr() As String
            Get
                Return CType(Me(Me.tablePostNr.PostNrColumn),String)
            End Get
            Set
                Me(Me.tablePostNr.PostNrColumn) = value
            End Set
        End Property

        Public Property ByNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostNr.ByNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ByNavn' in table 'PostNr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostNr.ByNavnColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OpdelingRow
        Inherits Global.System.Data.DataRow

        Private tableOpdeling As OpdelingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpdeling = CType(Me.Table,OpdelingDataTable)
        End Sub

        Public Property OpdelingID() As Integer
            Get
                Return CType(Me(Me.tableOpdeling.OpdelingIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOpdeling.OpdelingIDColumn) = value
            End Set
        End Property

        Public Property Opdeling() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpdeling.OpdelingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opdeling' in table 'Opdeling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpdeling.OpdelingColumn) = value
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

End Class
