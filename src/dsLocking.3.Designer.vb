Partial Public Class dsLocking
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class recalcPassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of recalcPassagerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLocking = New dsLocking()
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
            attribute2.FixedValue = "recalcPassagerDataTable"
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
    Partial Public Class KoreTurMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableKoreTurMaster As KoreTurMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoreTurMaster = CType(Me.Table,KoreTurMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKoreTurMaster.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKoreTurMaster.KoreTurIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TimeStamp() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.TimeStampColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.DatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.NUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NU' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.NUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.KorselIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MasterKoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.MasterKoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterKoreTurIdent' in table 'KoreTurMaster' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.MasterKoreTurIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.AutoTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AutoDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.AutoDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoDato' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.AutoDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.AfgangTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.AnkomstTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.AfgangStedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.AnkomstStedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.BemarkningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.PrisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.PrisKodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.FakturaSatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.DistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.RekvirentIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ManualChanged() As Boolean
            Get
                Return CType(Me(Me.tableKoreTurMaster.ManualChangedColumn),Boolean)
            End Get
            Set
                Me(Me.tableKoreTurMaster.ManualChangedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.VognNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KoreUger() As Integer
            Get
                Return CType(Me(Me.tableKoreTurMaster.KoreUgerColumn),Integer)
            End Get
            Set
                Me(Me.tableKoreTurMaster.KoreUgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.VognColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.ChaufforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.VagtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChaufforPrisKode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.ChaufforPrisKodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforPrisKode' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.ChaufforPrisKodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.ChaufforSatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChaufforFastPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.ChaufforFastPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforFastPris' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.ChaufforFastPrisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chPrisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chPrisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chFlexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'KoreTurMaster' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chFlexBrugerBetalingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chStartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoreTurMaster.chStartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chStartTid' in table 'KoreTurMaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoreTurMaster.chStartTidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
