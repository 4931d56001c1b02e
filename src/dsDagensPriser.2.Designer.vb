Partial Public Class dsDagensPriser
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KontantTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of KontantTypeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDagensPriser = New dsDagensPriser()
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
            attribute2.FixedValue = "KontantTypeDataTable"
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
    Partial Public Class dagensTureRow
        Inherits Global.System.Data.DataRow
        
        Private tabledagensTure As dagensTureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledagensTure = CType(Me.Table,dagensTureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.AfgangTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.AnkomstTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.AfgangStedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.AnkomstStedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.BemarkningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tabledagensTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tabledagensTure.KoreTurIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.DatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.VagtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.PrisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.VognNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PrisKode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.PrisKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.PrisKodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FakturaSats() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.FakturaSatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.FakturaSatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.RekvirentNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.BeregnetTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SatsTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.SatsTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsTypeID' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.SatsTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PrisKodeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.PrisKodeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKodeID' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.PrisKodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.ChaufforSatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.chDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.chPrisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.chFlexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.chFlexBrugerBetalingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.VognColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Chauffor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.ChaufforColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.ChaufforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.RekvirentIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SatsBelob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.SatsBelobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsBelob' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.SatsBelobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KontantPrisType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.KontantPrisTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontantPrisType' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.KontantPrisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.chPrisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SatsTypeBelob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.SatsTypeBelobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsTypeBelob' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.SatsTypeBelobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreturStartGPS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.KoreturStartGPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturStartGPS' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.KoreturStartGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreturStartTid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.KoreturStartTidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturStartTid' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.KoreturStartTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreturSlutGPS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.KoreturSlutGPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturSlutGPS' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.KoreturSlutGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreturSlutTid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledagensTure.KoreturSlutTidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreturSlutTid' in table 'dagensTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledagensTure.KoreturSlutTidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
