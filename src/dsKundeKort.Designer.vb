Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsKundeKort
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KunderDataTable
        Inherits Global.System.Data.TypedTableBase(Of KunderRow)
        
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
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnBemarkning = New Global.System.Data.DataColumn("Bemarkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemarkning)
            Me.columnSagsbehandler = New Global.System.Data.DataColumn("Sagsbehandler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagsbehandler)
            Me.columnAfhAdresse = New Global.System.Data.DataColumn("AfhAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfhAdresse)
            Me.columnAflAdresse = New Global.System.Data.DataColumn("AflAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflAdresse)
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
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnKommuneNavn = New Global.System.Data.DataColumn("KommuneNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommuneNavn)
            Me.columnRekvirentAdresse1 = New Global.System.Data.DataColumn("RekvirentAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse1)
            Me.columnRekvirentAdresse2 = New Global.System.Data.DataColumn("RekvirentAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse2)
            Me.columnRekvirentAdresse3 = New Global.System.Data.DataColumn("RekvirentAdresse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse3)
            Me.columnRekvirentPostNr = New Global.System.Data.DataColumn("RekvirentPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentPostNr)
            Me.columnEANNummer = New Global.System.Data.DataColumn("EANNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEANNummer)
            Me.columnRekvSagsbehandler = New Global.System.Data.DataColumn("RekvSagsbehandler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvSagsbehandler)
            Me.columnKundeBynavn = New Global.System.Data.DataColumn("KundeBynavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeBynavn)
            Me.columnRekvByNavn = New Global.System.Data.DataColumn("RekvByNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvByNavn)
            Me.columnFodselsdag = New Global.System.Data.DataColumn("Fodselsdag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFodselsdag)
            Me.columnOpdeling = New Global.System.Data.DataColumn("Opdeling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpdeling)
            Me.columnStartdato = New Global.System.Data.DataColumn("Startdato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartdato)
            Me.columnSlutdato = New Global.System.Data.DataColumn("Slutdato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutdato)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.columnMasterTure = New Global.System.Data.DataColumn("MasterTure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTure)
            Me.columnAktiv1 = New Global.System.Data.DataColumn("Aktiv1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv1)
            Me.columnKundeType = New Global.System.Data.DataColumn("KundeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeType)
            Me.columnKalenderTure = New Global.System.Data.DataColumn("KalenderTure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalenderTure)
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
            Me.columnBemarkning.MaxLength = 2048
            Me.columnSagsbehandler.MaxLength = 6
            Me.columnAfhAdresse.MaxLength = 100
            Me.columnAflAdresse.MaxLength = 100
            Me.columnKundeTelefon4.MaxLength = 11
            Me.columnTelefonLabel1.MaxLength = 20
            Me.columnTelefonLabel2.MaxLength = 20
            Me.columnTelefonLabel3.MaxLength = 20
            Me.columnTelefonLabel4.MaxLength = 20
            Me.columnBagage.MaxLength = 24
            Me.columnRekvirentNavn.MaxLength = 50
            Me.columnKommuneNavn.MaxLength = 36
            Me.columnRekvirentAdresse1.MaxLength = 50
            Me.columnRekvirentAdresse2.MaxLength = 50
            Me.columnRekvirentAdresse3.MaxLength = 50
            Me.columnRekvirentPostNr.MaxLength = 4
            Me.columnEANNummer.MaxLength = 13
            Me.columnRekvSagsbehandler.MaxLength = 50
            Me.columnKundeBynavn.MaxLength = 255
            Me.columnRekvByNavn.MaxLength = 255
            Me.columnFodselsdag.ReadOnly = true
            Me.columnFodselsdag.MaxLength = 30
            Me.columnOpdeling.MaxLength = 20
            Me.columnStartdato.ReadOnly = true
            Me.columnStartdato.MaxLength = 30
            Me.columnSlutdato.ReadOnly = true
            Me.columnSlutdato.MaxLength = 30
            Me.columnPrisKode.ReadOnly = true
            Me.columnMasterTure.ReadOnly = true
            Me.columnAktiv1.ReadOnly = true
            Me.columnKundeType.MaxLength = 32
            Me.columnKalenderTure.ReadOnly = true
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
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsKundeKort = New dsKundeKort
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KunderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub KunderDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.KundeIDColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NU_KundePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of NU_KundePlanRow)
        
        Private columnUgedag As Global.System.Data.DataColumn
        
        Private columnAfgangTid As Global.System.Data.DataColumn
        
        Private columnAnkomstTid As Global.System.Data.DataColumn
        
        Private columnAfgangSted As Global.System.Data.DataColumn
        
        Private columnAnkomstSted As Global.System.Data.DataColumn
        
        Private columnKundeIdent As Global.System.Data.DataColumn
        
        Private columnBemærkning As Global.System.Data.DataColumn
        
        Private columnKorselID As Global.System.Data.DataColumn
        
        Private columnKoreTurID As Global.System.Data.DataColumn
        
        Private columnAutoType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NU_KundePlan"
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
        Public ReadOnly Property UgedagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgedag
            End Get
        End Property
        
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
        Public ReadOnly Property KundeIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KorselIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorselID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NU_KundePlanRow
            Get
                Return CType(Me.Rows(index),NU_KundePlanRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NU_KundePlanRowChanging As NU_KundePlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NU_KundePlanRowChanged As NU_KundePlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NU_KundePlanRowDeleting As NU_KundePlanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NU_KundePlanRowDeleted As NU_KundePlanRowChangeEventHandler
        
    End Class
    
End Class

Partial Public Class dsKundeKort
    Private tableKunder As KunderDataTable

    Private tableNU_KundePlan As NU_KundePlanDataTable

    Private tableNU_KundeMasterPlan1 As NU_KundeMasterPlan1DataTable

    Private tableDatoer As DatoerDataTable

    Private tableKundeUgePlan As KundeUgePlanDataTable

    Private tablePlanlagtTransport As PlanlagtTransportDataTable

    Private tableRekvirent As RekvirentDataTable

    Private tableKommuner As KommunerDataTable

    Private relationKunder_NU_KundeMasterPlan1 As Global.System.Data.DataRelation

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
    Public ReadOnly Property Datoer() As DatoerDataTable
        Get
            Return Me.tableDatoer
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KundeUgePlan() As KundeUgePlanDataTable
        Get
            Return Me.tableKundeUgePlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlanlagtTransport() As PlanlagtTransportDataTable
        Get
            Return Me.tablePlanlagtTransport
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
    Public ReadOnly Property Kommuner() As KommunerDataTable
        Get
            Return Me.tableKommuner
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKundeKort = CType(MyBase.Clone,dsKundeKort)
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
        Me.tableNU_KundePlan = CType(MyBase.Tables("NU_KundePlan"),NU_KundePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNU_KundePlan) Is Nothing) Then
                Me.tableNU_KundePlan.InitVars
            End If
        End If
        Me.tableNU_KundeMasterPlan1 = CType(MyBase.Tables("NU_KundeMasterPlan1"),NU_KundeMasterPlan1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableNU_KundeMasterPlan1) Is Nothing) Then
                Me.tableNU_KundeMasterPlan1.InitVars
            End If
        End If
        Me.tableDatoer = CType(MyBase.Tables("Datoer"),DatoerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatoer) Is Nothing) Then
                Me.tableDatoer.InitVars
            End If
        End If
        Me.tableKundeUgePlan = CType(MyBase.Tables("KundeUgePlan"),KundeUgePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundeUgePlan) Is Nothing) Then
                Me.tableKundeUgePlan.InitVars
            End If
        End If
        Me.tablePlanlagtTransport = CType(MyBase.Tables("PlanlagtTransport"),PlanlagtTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanlagtTransport) Is Nothing) Then
                Me.tablePlanlagtTransport.InitVars
            End If
        End If
        Me.tableRekvirent = CType(MyBase.Tables("Rekvirent"),RekvirentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirent) Is Nothing) Then
                Me.tableRekvirent.InitVars
            End If
        End If
        Me.tableKommuner = CType(MyBase.Tables("Kommuner"),KommunerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKommuner) Is Nothing) Then
                Me.tableKommuner.InitVars
            End If
        End If
        Me.relationKunder_NU_KundeMasterPlan1 = Me.Relations("Kunder_NU_KundeMasterPlan1")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKundeKort"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKundeKort.xsd"
        Me.EnforceConstraints = true
        Me.tableKunder = New KunderDataTable()
        MyBase.Tables.Add(Me.tableKunder)
        Me.tableNU_KundePlan = New NU_KundePlanDataTable()
        MyBase.Tables.Add(Me.tableNU_KundePlan)
        Me.tableNU_KundeMasterPlan1 = New NU_KundeMasterPlan1DataTable()
        MyBase.Tables.Add(Me.tableNU_KundeMasterPlan1)
        Me.tableDatoer = New DatoerDataTable()
        MyBase.Tables.Add(Me.tableDatoer)
        Me.tableKundeUgePlan = New KundeUgePlanDataTable()
        MyBase.Tables.Add(Me.tableKundeUgePlan)
        Me.tablePlanlagtTransport = New PlanlagtTransportDataTable()
        MyBase.Tables.Add(Me.tablePlanlagtTransport)
        Me.tableRekvirent = New RekvirentDataTable()
        MyBase.Tables.Add(Me.tableRekvirent)
        Me.tableKommuner = New KommunerDataTable()
        MyBase.Tables.Add(Me.tableKommuner)
        Me.relationKunder_NU_KundeMasterPlan1 = New Global.System.Data.DataRelation("Kunder_NU_KundeMasterPlan1", New Global.System.Data.DataColumn() {Me.tableKunder.KundeIDColumn}, New Global.System.Data.DataColumn() {Me.tableNU_KundeMasterPlan1.KundeIdentColumn}, false)
        Me.Relations.Add(Me.relationKunder_NU_KundeMasterPlan1)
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

    Public Delegate Sub NU_KundePlanRowChangeEventHandler(ByVal sender As Object, ByVal e As NU_KundePlanRowChangeEvent)

    Public Delegate Sub NU_KundeMasterPlan1RowChangeEventHandler(ByVal sender As Object, ByVal e As NU_KundeMasterPlan1RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KunderDataTable
        Private columnKundeID As Global.System.Data.DataColumn

        Private columnKundeNummer As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnKundeAdresse1 As Global.System.Data.DataColumn

        Private columnKundeAdresse2 As Global.System.Data.DataColumn

        Private columnKundePostNr As Global.System.Data.DataColumn

        Private columnKundeTelefon1 As Global.System.Data.DataColumn

        Private columnKundeTelefon2 As Global.System.Data.DataColumn

        Private columnKundeTelefon3 As Global.System.Data.DataColumn

        Private columnAktiv As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnSagsbehandler As Global.System.Data.DataColumn

        Private columnAfhAdresse As Global.System.Data.DataColumn

        Private columnAflAdresse As Global.System.Data.DataColumn

        Private columnKundeTelefon4 As Global.System.Data.DataColumn

        Private columnTelefonLabel1 As Global.System.Data.DataColumn

        Private columnTelefonLabel2 As Global.System.Data.DataColumn

        Private columnTelefonLabel3 As Global.System.Data.DataColumn

        Private columnTelefonLabel4 As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Private columnKommuneNavn As Global.System.Data.DataColumn

        Private columnRekvirentAdresse1 As Global.System.Data.DataColumn

        Private columnRekvirentAdresse2 As Global.System.Data.DataColumn

        Private columnRekvirentAdresse3 As Global.System.Data.DataColumn

        Private columnRekvirentPostNr As Global.System.Data.DataColumn

        Private columnEANNummer As Global.System.Data.DataColumn

        Private columnRekvSagsbehandler As Global.System.Data.DataColumn

        Private columnKundeBynavn As Global.System.Data.DataColumn

        Private columnRekvByNavn As Global.System.Data.DataColumn

        Private columnFodselsdag As Global.System.Data.DataColumn

        Private columnOpdeling As Global.System.Data.DataColumn

        Private columnStartdato As Global.System.Data.DataColumn

        Private columnSlutdato As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Private columnMasterTure As Global.System.Data.DataColumn

        Private columnAktiv1 As Global.System.Data.DataColumn

        Private columnKundeType As Global.System.Data.DataColumn

        Private columnKalenderTure As Global.System.Data.DataColumn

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

        Public ReadOnly Property SagsbehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagsbehandler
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

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property KommuneNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNavn
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse1
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse2
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse3
            End Get
        End Property

        Public ReadOnly Property RekvirentPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentPostNr
            End Get
        End Property

        Public ReadOnly Property EANNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEANNummer
            End Get
        End Property

        Public ReadOnly Property RekvSagsbehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvSagsbehandler
            End Get
        End Property

        Public ReadOnly Property KundeBynavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeBynavn
            End Get
        End Property

        Public ReadOnly Property RekvByNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvByNavn
            End Get
        End Property

        Public ReadOnly Property FodselsdagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFodselsdag
            End Get
        End Property

        Public ReadOnly Property OpdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpdeling
            End Get
        End Property

        Public ReadOnly Property StartdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartdato
            End Get
        End Property

        Public ReadOnly Property SlutdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlutdato
            End Get
        End Property

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public ReadOnly Property MasterTureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterTure
            End Get
        End Property

        Public ReadOnly Property Aktiv1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv1
            End Get
        End Property

        Public ReadOnly Property KundeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeType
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
            Me.columnKundeNummer = MyBase.Columns("KundeNummer")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnKundeAdresse1 = MyBase.Columns("KundeAdresse1")
            Me.columnKundeAdresse2 = MyBase.Columns("KundeAdresse2")
            Me.columnKundePostNr = MyBase.Columns("KundePostNr")
            Me.columnKundeTelefon1 = MyBase.Columns("KundeTelefon1")
            Me.columnKundeTelefon2 = MyBase.Columns("KundeTelefon2")
            Me.columnKundeTelefon3 = MyBase.Columns("KundeTelefon3")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnBemarkning = MyBase.Columns("Bemarkning")
            Me.columnSagsbehandler = MyBase.Columns("Sagsbehandler")
            Me.columnAfhAdresse = MyBase.Columns("AfhAdresse")
            Me.columnAflAdresse = MyBase.Columns("AflAdresse")
            Me.columnKundeTelefon4 = MyBase.Columns("KundeTelefon4")
            Me.columnTelefonLabel1 = MyBase.Columns("TelefonLabel1")
            Me.columnTelefonLabel2 = MyBase.Columns("TelefonLabel2")
            Me.columnTelefonLabel3 = MyBase.Columns("TelefonLabel3")
            Me.columnTelefonLabel4 = MyBase.Columns("TelefonLabel4")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnKommuneNavn = MyBase.Columns("KommuneNavn")
            Me.columnRekvirentAdresse1 = MyBase.Columns("RekvirentAdresse1")
            Me.columnRekvirentAdresse2 = MyBase.Columns("RekvirentAdresse2")
            Me.columnRekvirentAdresse3 = MyBase.Columns("RekvirentAdresse3")
            Me.columnRekvirentPostNr = MyBase.Columns("RekvirentPostNr")
            Me.columnEANNummer = MyBase.Columns("EANNummer")
            Me.columnRekvSagsbehandler = MyBase.Columns("RekvSagsbehandler")
            Me.columnKundeBynavn = MyBase.Columns("KundeBynavn")
            Me.columnRekvByNavn = MyBase.Columns("RekvByNavn")
            Me.columnFodselsdag = MyBase.Columns("Fodselsdag")
            Me.columnOpdeling = MyBase.Columns("Opdeling")
            Me.columnStartdato = MyBase.Columns("Startdato")
            Me.columnSlutdato = MyBase.Columns("Slutdato")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
            Me.columnMasterTure = MyBase.Columns("MasterTure")
            Me.columnAktiv1 = MyBase.Columns("Aktiv1")
            Me.columnKundeType = MyBase.Columns("KundeType")
            Me.columnKalenderTure = MyBase.Columns("KalenderTure")
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NU_KundePlanDataTable
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NU_KundePlanDataTable = CType(MyBase.Clone,NU_KundePlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NU_KundePlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUgedag = MyBase.Columns("Ugedag")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnKorselID = MyBase.Columns("KorselID")
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnAutoType = MyBase.Columns("AutoType")
        End Sub

        Private Sub InitClass()
            Me.columnUgedag = New Global.System.Data.DataColumn("Ugedag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedag)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnKorselID = New Global.System.Data.DataColumn("KorselID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselID)
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NU_KundePlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NU_KundePlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NU_KundeMasterPlan1DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "NU_KundeMasterPlan1"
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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DatoerDataTable
        Private columnDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Datoer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DatoerRow
            Get
                Return CType(Me.Rows(index),DatoerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatoerDataTable = CType(MyBase.Clone,DatoerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatoerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDato}, true))
            Me.columnDato.AllowDBNull = false
            Me.columnDato.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatoerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatoerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KundeUgePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KundeUgePlanRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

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

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnVagtTekst As Global.System.Data.DataColumn

        Private columnUgedag As Global.System.Data.DataColumn

        Private columnKoreuger As Global.System.Data.DataColumn

        Private columnStatus1 As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnMasterStartDato As Global.System.Data.DataColumn

        Private columnMasterSlutDato As Global.System.Data.DataColumn

        Private columnPriskode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KundeUgePlan"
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

        Public ReadOnly Property UgedagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgedag
            End Get
        End Property

        Public ReadOnly Property KoreugerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreuger
            End Get
        End Property

        Public ReadOnly Property Status1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus1
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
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

        Public ReadOnly Property PriskodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriskode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KundeUgePlanRow
            Get
                Return CType(Me.Rows(index),KundeUgePlanRow)
            End Get
        End Property

        Public Function FindByPassagerID(ByVal PassagerID As Long) As KundeUgePlanRow
            Return CType(Me.Rows.Find(New Object() {PassagerID}),KundeUgePlanRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KundeUgePlanDataTable = CType(MyBase.Clone,KundeUgePlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KundeUgePlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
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
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnUgedag = MyBase.Columns("Ugedag")
            Me.columnKoreuger = MyBase.Columns("Koreuger")
            Me.columnStatus1 = MyBase.Columns("Status1")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnMasterStartDato = MyBase.Columns("MasterStartDato")
            Me.columnMasterSlutDato = MyBase.Columns("MasterSlutDato")
            Me.columnPriskode = MyBase.Columns("Priskode")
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
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnUgedag = New Global.System.Data.DataColumn("Ugedag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedag)
            Me.columnKoreuger = New Global.System.Data.DataColumn("Koreuger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreuger)
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnMasterStartDato = New Global.System.Data.DataColumn("MasterStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStartDato)
            Me.columnMasterSlutDato = New Global.System.Data.DataColumn("MasterSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSlutDato)
            Me.columnPriskode = New Global.System.Data.DataColumn("Priskode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriskode)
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
            Me.columnVogn.MaxLength = 50
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnVagtTekst.MaxLength = 16
            Me.columnUgedag.MaxLength = 10
            Me.columnKoreuger.MaxLength = 20
            Me.columnRekvirentNavn.MaxLength = 50
            Me.columnPriskode.ReadOnly = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KundeUgePlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KundeUgePlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PlanlagtTransportDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlanlagtTransportRow)

        Private columnDato1 As Global.System.Data.DataColumn

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnUgedag As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnVagtTekst As Global.System.Data.DataColumn

        Private columnKundeIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PlanlagtTransport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property Dato1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato1
            End Get
        End Property

        Public ReadOnly Property PassagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassagerID
            End Get
        End Property

        Public ReadOnly Property UgedagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgedag
            End Get
        End Property

        Public ReadOnly Property KoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurIdent
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property MasterPassagerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterPassagerIdent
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

        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
            End Get
        End Property

        Public ReadOnly Property AnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstTid
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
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

        Public ReadOnly Property KundeIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeIdent
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PlanlagtTransportRow
            Get
                Return CType(Me.Rows(index),PlanlagtTransportRow)
            End Get
        End Property

        Public Function FindByDato1PassagerID(ByVal Dato1 As Date, ByVal PassagerID As Long) As PlanlagtTransportRow
            Return CType(Me.Rows.Find(New Object() {Dato1, PassagerID}),PlanlagtTransportRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlanlagtTransportDataTable = CType(MyBase.Clone,PlanlagtTransportDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlanlagtTransportDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDato1 = MyBase.Columns("Dato1")
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnUgedag = MyBase.Columns("Ugedag")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
        End Sub

        Private Sub InitClass()
            Me.columnDato1 = New Global.System.Data.DataColumn("Dato1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato1)
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnUgedag = New Global.System.Data.DataColumn("Ugedag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedag)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDato1, Me.columnPassagerID}, true))
            Me.columnDato1.AllowDBNull = false
            Me.columnPassagerID.AllowDBNull = false
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnStatus.MaxLength = 20
            Me.columnRekvirentNavn.MaxLength = 50
            Me.columnBemærkning.MaxLength = 256
            Me.columnBagage.MaxLength = 24
            Me.columnVogn.MaxLength = 50
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnVagtTekst.MaxLength = 16
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlanlagtTransportRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlanlagtTransportRow)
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
    Partial Public Class KommunerDataTable
        Inherits Global.System.Data.TypedTableBase(Of KommunerRow)

        Private columnKommuneNr As Global.System.Data.DataColumn

        Private columnKommuneNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Kommuner"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KommuneNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNr
            End Get
        End Property

        Public ReadOnly Property KommuneNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommuneNavn
            End Get
        End Property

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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KunderRow
        Public Property PrisKode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKunder.PrisKodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.PrisKodeColumn) = value
            End Set
        End Property

        Public Property MasterTure() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKunder.MasterTureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTure' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.MasterTureColumn) = value
            End Set
        End Property

        Public Property Aktiv1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKunder.Aktiv1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktiv1' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.Aktiv1Column) = value
            End Set
        End Property

        Public Property KundeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeType' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NU_KundePlanRow
        Inherits Global.System.Data.DataRow

        Private tableNU_KundePlan As NU_KundePlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNU_KundePlan = CType(Me.Table,NU_KundePlanDataTable)
        End Sub

        Public Property Ugedag() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.UgedagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugedag' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.UgedagColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.KundeIdentColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.BemærkningColumn) = value
            End Set
        End Property

        Public Property KoreTurID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.KoreTurIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurID' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundePlan.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'NU_KundePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundePlan.AutoTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NU_KundeMasterPlan1Row
        Inherits Global.System.Data.DataRow

        Private tableNU_KundeMasterPlan1 As NU_KundeMasterPlan1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNU_KundeMasterPlan1 = CType(Me.Table,NU_KundeMasterPlan1DataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableNU_KundeMasterPlan1.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableNU_KundeMasterPlan1.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.StatusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.BagageColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.DatoColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.VagtTekstColumn) = value
            End Set
        End Property

        Public Property Ugedag() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.UgedagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugedag' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.UgedagColumn) = value
            End Set
        End Property

        Public Property Koreuger() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.KoreugerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Koreuger' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.KoreugerColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.AutoTypeColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property Priskode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNU_KundeMasterPlan1.PriskodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priskode' in table 'NU_KundeMasterPlan1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNU_KundeMasterPlan1.PriskodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatoerRow
        Inherits Global.System.Data.DataRow

        Private tableDatoer As DatoerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatoer = CType(Me.Table,DatoerDataTable)
        End Sub

        Public Property Dato() As Date
            Get
                Return CType(Me(Me.tableDatoer.DatoColumn),Date)
            End Get
            Set
                Me(Me.tableDatoer.DatoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KundeUgePlanRow
        Inherits Global.System.Data.DataRow

        Private tableKundeUgePlan As KundeUgePlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKundeUgePlan = CType(Me.Table,KundeUgePlanDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableKundeUgePlan.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableKundeUgePlan.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableKundeUgePlan.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableKundeUgePlan.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.StatusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.BagageColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.VagtTekstColumn) = value
            End Set
        End Property

        Public Property Ugedag() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.UgedagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugedag' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.UgedagColumn) = value
            End Set
        End Property

        Public Property Koreuger() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.KoreugerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Koreuger' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.KoreugerColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.AutoTypeColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.MasterSlutDatoColumn) = value
            End Set
        End Property

        Public Property Priskode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKundeUgePlan.PriskodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priskode' in table 'KundeUgePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKundeUgePlan.PriskodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PlanlagtTransportRow
        Inherits Global.System.Data.DataRow

        Private tablePlanlagtTransport As PlanlagtTransportDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanlagtTransport = CType(Me.Table,PlanlagtTransportDataTable)
        End Sub

        Public Property Dato1() As Date
            Get
                Return CType(Me(Me.tablePlanlagtTransport.Dato1Column),Date)
            End Get
            Set
                Me(Me.tablePlanlagtTransport.Dato1Column) = value
            End Set
        End Property

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePlanlagtTransport.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePlanlagtTransport.PassagerIDColumn) = value
            End Set
        End Property

        Public Property Ugedag() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.UgedagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugedag' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.UgedagColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.KoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurIdent' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.DatoColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.AfgangTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.StatusColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.BemærkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.BagageColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.VognColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.VagtTekstColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePlanlagtTransport.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'PlanlagtTransport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanlagtTransport.KundeIdentColumn) = value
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
    Public Class NU_KundePlanRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NU_KundePlanRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NU_KundePlanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class NU_KundeMasterPlan1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NU_KundeMasterPlan1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NU_KundeMasterPlan1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
