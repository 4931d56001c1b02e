Option Strict Off
Option Explicit On

Partial Public Class dsRekvirentTurePeriode
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BilagPeriodePassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of BilagPeriodePassagerRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Event BilagPeriodePassagerRowDeleting As BilagPeriodePassagerRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Event BilagPeriodePassagerRowDeleted As BilagPeriodePassagerRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Sub AddBilagPeriodePassagerRow(ByVal row As BilagPeriodePassagerRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Function AddBilagPeriodePassagerRow(ByVal KundeNavn As String, ByVal Afgangsted As String, ByVal AnkomstSted As String, ByVal Pris As Decimal, ByVal KundeNummer As String, ByVal Dato As Date, ByVal KommuneNr As String, ByVal Opdeling As String, ByVal AldersGrp As String) As BilagPeriodePassagerRow
            Dim rowBilagPeriodePassagerRow As BilagPeriodePassagerRow = CType(Me.NewRow, BilagPeriodePassagerRow)
            Dim columnValuesArray() As Object = New Object() {KundeNavn, Afgangsted, AnkomstSted, Pris, Nothing, KundeNummer, Dato, KommuneNr, Opdeling, AldersGrp}
            rowBilagPeriodePassagerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBilagPeriodePassagerRow)
            Return rowBilagPeriodePassagerRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function FindByPassagerID(ByVal PassagerID As Long) As BilagPeriodePassagerRow
            Return CType(Me.Rows.Find(New Object() {PassagerID}), BilagPeriodePassagerRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BilagPeriodePassagerDataTable = CType(MyBase.Clone, BilagPeriodePassagerDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BilagPeriodePassagerDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub InitVars()
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKundeNummer = MyBase.Columns("KundeNummer")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnKommuneNr = MyBase.Columns("KommuneNr")
            Me.columnOpdeling = MyBase.Columns("Opdeling")
            Me.columnAldersGrp = MyBase.Columns("AldersGrp")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitClass()
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKundeNummer = New Global.System.Data.DataColumn("KundeNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNummer)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnKommuneNr = New Global.System.Data.DataColumn("KommuneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommuneNr)
            Me.columnOpdeling = New Global.System.Data.DataColumn("Opdeling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpdeling)
            Me.columnAldersGrp = New Global.System.Data.DataColumn("AldersGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAldersGrp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, True))
            Me.columnKundeNavn.ReadOnly = True
            Me.columnKundeNavn.MaxLength = 50
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnPassagerID.AutoIncrement = True
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = False
            Me.columnPassagerID.ReadOnly = True
            Me.columnPassagerID.Unique = True
            Me.columnKundeNummer.ReadOnly = True
            Me.columnKundeNummer.MaxLength = 6
            Me.columnKommuneNr.MaxLength = 3
            Me.columnOpdeling.MaxLength = 20
            Me.columnAldersGrp.ReadOnly = True
            Me.columnAldersGrp.MaxLength = 8
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function NewBilagPeriodePassagerRow() As BilagPeriodePassagerRow
            Return CType(Me.NewRow, BilagPeriodePassagerRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BilagPeriodePassagerRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BilagPeriodePassagerRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BilagPeriodePassagerRowChangedEvent) Is Nothing) Then
                RaiseEvent BilagPeriodePassagerRowChanged(Me, New BilagPeriodePassagerRowChangeEvent(CType(e.Row, BilagPeriodePassagerRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BilagPeriodePassagerRowChangingEvent) Is Nothing) Then
                RaiseEvent BilagPeriodePassagerRowChanging(Me, New BilagPeriodePassagerRowChangeEvent(CType(e.Row, BilagPeriodePassagerRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BilagPeriodePassagerRowDeletedEvent) Is Nothing) Then
                RaiseEvent BilagPeriodePassagerRowDeleted(Me, New BilagPeriodePassagerRowChangeEvent(CType(e.Row, BilagPeriodePassagerRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BilagPeriodePassagerRowDeletingEvent) Is Nothing) Then
                RaiseEvent BilagPeriodePassagerRowDeleting(Me, New BilagPeriodePassagerRowChangeEvent(CType(e.Row, BilagPeriodePassagerRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub RemoveBilagPeriodePassagerRow(ByVal row As BilagPeriodePassagerRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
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
            attribute2.FixedValue = "BilagPeriodePassagerDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length) _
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
    Partial Public Class PeriodeTureRow
        Inherits Global.System.Data.DataRow
        
        Private tablePeriodeTure As PeriodeTureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePeriodeTure = CType(Me.Table,PeriodeTureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Dato As Date
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.DatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AfgangSted As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.AfgangStedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AnkomstSted As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.AnkomstStedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chDistance As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.chDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chPris As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.chPrisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chPrisType As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.chPrisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chFlex As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.chFlexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property chFlexBrugerBetaling As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.chFlexBrugerBetalingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PrisKode As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.PrisKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.PrisKodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Satstype As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.SatstypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SatsTypeID As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.SatsTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsTypeID' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.SatsTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PrisKodeID As Short
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.PrisKodeIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKodeID' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.PrisKodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BeregnetTid As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.BeregnetTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SatsBelob As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.SatsBelobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsBelob' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.SatsBelobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Pris As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePeriodeTure.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'PeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodeTure.PrisColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
