Option Strict Off
Option Explicit On

Partial Public Class dsKundeKort
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatoerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatoerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsKundeKort = New dsKundeKort()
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
            attribute2.FixedValue = "DatoerDataTable"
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
    Partial Public Class KunderRow
        Inherits Global.System.Data.DataRow
        
        Private tableKunder As KunderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKunder = CType(Me.Table,KunderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KundeID() As Long
            Get
                Return CType(Me(Me.tableKunder.KundeIDColumn),Long)
            End Get
            Set
                Me(Me.tableKunder.KundeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KundeAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeAdresse1' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeAdresse1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKunder.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktiv' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.AktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TelefonLabel3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.TelefonLabel3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelefonLabel3' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.TelefonLabel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KommuneNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KommuneNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KommuneNavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KommuneNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse1' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentAdresse1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse2' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentAdresse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentAdresse3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentAdresse3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse3' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentAdresse3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentPostNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvirentPostNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentPostNr' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvirentPostNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EANNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.EANNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EANNummer' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.EANNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvSagsbehandler() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvSagsbehandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvSagsbehandler' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvSagsbehandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KundeBynavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeBynavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeBynavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeBynavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvByNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.RekvByNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvByNavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.RekvByNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Fodselsdag() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.FodselsdagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fodselsdag' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.FodselsdagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Opdeling() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.OpdelingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opdeling' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.OpdelingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Startdato() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.StartdatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startdato' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.StartdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Slutdato() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.SlutdatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Slutdato' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.SlutdatoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
