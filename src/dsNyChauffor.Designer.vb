Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNyChauffor"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsNyChauffor
    Inherits Global.System.Data.DataSet

    Private tableChauffor As ChaufforDataTable

    Private tableDeaktChauffor As DeaktChaufforDataTable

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
    Public ReadOnly Property DeaktChauffor() As DeaktChaufforDataTable
        Get
            Return Me.tableDeaktChauffor
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsNyChauffor = CType(MyBase.Clone,dsNyChauffor)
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
        Me.tableDeaktChauffor = CType(MyBase.Tables("DeaktChauffor"),DeaktChaufforDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeaktChauffor) Is Nothing) Then
                Me.tableDeaktChauffor.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsNyChauffor"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNyChauffor.xsd"
        Me.EnforceConstraints = true
        Me.tableChauffor = New ChaufforDataTable()
        MyBase.Tables.Add(Me.tableChauffor)
        Me.tableDeaktChauffor = New DeaktChaufforDataTable()
        MyBase.Tables.Add(Me.tableDeaktChauffor)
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforRow)

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnPriskode As Global.System.Data.DataColumn

        Private columnKmSatsType As Global.System.Data.DataColumn

        Private columnProvision As Global.System.Data.DataColumn

        Private columnKorselTimeSatsType As Global.System.Data.DataColumn

        Private columnVarkstedTimeSatsType As Global.System.Data.DataColumn

        Private columnAndetTimeSatsType As Global.System.Data.DataColumn

        Private columnKmProvision As Global.System.Data.DataColumn

        Private columnFastKilometerAfregning As Global.System.Data.DataColumn

        Private columnFastKilometerSats As Global.System.Data.DataColumn

        Private columnFastTimeAfregning As Global.System.Data.DataColumn

        Private columnFastTimeSats As Global.System.Data.DataColumn

        Private columnRekvirentAfregning As Global.System.Data.DataColumn

        Private columnAktiv As Global.System.Data.DataColumn

        Private columnAflonning As Global.System.Data.DataColumn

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

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property PriskodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriskode
            End Get
        End Property

        Public ReadOnly Property KmSatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmSatsType
            End Get
        End Property

        Public ReadOnly Property ProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvision
            End Get
        End Property

        Public ReadOnly Property KorselTimeSatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorselTimeSatsType
            End Get
        End Property

        Public ReadOnly Property VarkstedTimeSatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarkstedTimeSatsType
            End Get
        End Property

        Public ReadOnly Property AndetTimeSatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAndetTimeSatsType
            End Get
        End Property

        Public ReadOnly Property KmProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmProvision
            End Get
        End Property

        Public ReadOnly Property FastKilometerAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastKilometerAfregning
            End Get
        End Property

        Public ReadOnly Property FastKilometerSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastKilometerSats
            End Get
        End Property

        Public ReadOnly Property FastTimeAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastTimeAfregning
            End Get
        End Property

        Public ReadOnly Property FastTimeSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastTimeSats
            End Get
        End Property

        Public ReadOnly Property RekvirentAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAfregning
            End Get
        End Property

        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
            End Get
        End Property

        Public ReadOnly Property AflonningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflonning
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforRow
            Get
                Return CType(Me.Rows(index),ChaufforRow)
            End Get
        End Property

        Public Event ChaufforRowChanging As ChaufforRowChangeEventHandler

        Public Event ChaufforRowChanged As ChaufforRowChangeEventHandler

        Public Event ChaufforRowDeleting As ChaufforRowChangeEventHandler

        Public Event ChaufforRowDeleted As ChaufforRowChangeEventHandler

        Public Overloads Sub AddChaufforRow(ByVal row As ChaufforRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforDataTable = CType(MyBase.Clone,ChaufforDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnPriskode = MyBase.Columns("Priskode")
            Me.columnKmSatsType = MyBase.Columns("KmSatsType")
            Me.columnProvision = MyBase.Columns("Provision")
            Me.columnKorselTimeSatsType = MyBase.Columns("KorselTimeSatsType")
            Me.columnVarkstedTimeSatsType = MyBase.Columns("VarkstedTimeSatsType")
            Me.columnAndetTimeSatsType = MyBase.Columns("AndetTimeSatsType")
            Me.columnKmProvision = MyBase.Columns("KmProvision")
            Me.columnFastKilometerAfregning = MyBase.Columns("FastKilometerAfregning")
            Me.columnFastKilometerSats = MyBase.Columns("FastKilometerSats")
            Me.columnFastTimeAfregning = MyBase.Columns("FastTimeAfregning")
            Me.columnFastTimeSats = MyBase.Columns("FastTimeSats")
            Me.columnRekvirentAfregning = MyBase.Columns("RekvirentAfregning")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnAflonning = MyBase.Columns("Aflonning")
        End Sub

        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnPriskode = New Global.System.Data.DataColumn("Priskode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriskode)
            Me.columnKmSatsType = New Global.System.Data.DataColumn("KmSatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmSatsType)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnKorselTimeSatsType = New Global.System.Data.DataColumn("KorselTimeSatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselTimeSatsType)
            Me.columnVarkstedTimeSatsType = New Global.System.Data.DataColumn("VarkstedTimeSatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarkstedTimeSatsType)
            Me.columnAndetTimeSatsType = New Global.System.Data.DataColumn("AndetTimeSatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAndetTimeSatsType)
            Me.columnKmProvision = New Global.System.Data.DataColumn("KmProvision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmProvision)
            Me.columnFastKilometerAfregning = New Global.System.Data.DataColumn("FastKilometerAfregning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastKilometerAfregning)
            Me.columnFastKilometerSats = New Global.System.Data.DataColumn("FastKilometerSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastKilometerSats)
            Me.columnFastTimeAfregning = New Global.System.Data.DataColumn("FastTimeAfregning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastTimeAfregning)
            Me.columnFastTimeSats = New Global.System.Data.DataColumn("FastTimeSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastTimeSats)
            Me.columnRekvirentAfregning = New Global.System.Data.DataColumn("RekvirentAfregning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAfregning)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnAflonning = New Global.System.Data.DataColumn("Aflonning", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflonning)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AutoIncrement = true
            Me.columnChaufforID.AutoIncrementSeed = -1
            Me.columnChaufforID.AutoIncrementStep = -1
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.ReadOnly = true
            Me.columnChaufforID.Unique = true
            Me.columnChaufforNavn.MaxLength = 50
        End Sub

        Public Function NewChaufforRow() As ChaufforRow
            Return CType(Me.NewRow,ChaufforRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DeaktChaufforDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeaktChaufforRow)

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DeaktChauffor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ChaufforIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforID
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DeaktChaufforRow
            Get
                Return CType(Me.Rows(index),DeaktChaufforRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeaktChaufforDataTable = CType(MyBase.Clone,DeaktChaufforDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeaktChaufforDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
        End Sub

        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.Unique = true
            Me.columnChaufforNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeaktChaufforRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeaktChaufforRow)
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

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property Priskode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.PriskodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priskode' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.PriskodeColumn) = value
            End Set
        End Property

        Public Property KmSatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.KmSatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KmSatsType' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.KmSatsTypeColumn) = value
            End Set
        End Property

        Public Property Provision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.ProvisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provision' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.ProvisionColumn) = value
            End Set
        End Property

        Public Property KorselTimeSatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.KorselTimeSatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselTimeSatsType' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.KorselTimeSatsTypeColumn) = value
            End Set
        End Property

        Public Property VarkstedTimeSatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.VarkstedTimeSatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VarkstedTimeSatsType' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.VarkstedTimeSatsTypeColumn) = value
            End Set
        End Property

        Public Property AndetTimeSatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.AndetTimeSatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AndetTimeSatsType' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.AndetTimeSatsTypeColumn) = value
            End Set
        End Property

        Public Property KmProvision() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.KmProvisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KmProvision' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.KmProvisionColumn) = value
            End Set
        End Property

        Public Property FastKilometerAfregning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.FastKilometerAfregningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastKilometerAfregning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.FastKilometerAfregningColumn) = value
            End Set
        End Property

        Public Property FastKilometerSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.FastKilometerSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastKilometerSats' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.FastKilometerSatsColumn) = value
            End Set
        End Property

        Public Property FastTimeAfregning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.FastTimeAfregningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastTimeAfregning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.FastTimeAfregningColumn) = value
            End Set
        End Property

        Public Property FastTimeSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.FastTimeSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastTimeSats' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.FastTimeSatsColumn) = value
            End Set
        End Property

        Public Property RekvirentAfregning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.RekvirentAfregningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAfregning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.RekvirentAfregningColumn) = value
            End Set
        End Property

        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktiv' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.AktivColumn) = value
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

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DeaktChaufforRow
        Inherits Global.System.Data.DataRow

        Private tableDeaktChauffor As DeaktChaufforDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeaktChauffor = CType(Me.Table,DeaktChaufforDataTable)
        End Sub

        Public Property ChaufforID() As Integer
            Get
                Return CType(Me(Me.tableDeaktChauffor.ChaufforIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeaktChauffor.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeaktChauffor.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'DeaktChauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeaktChauffor.ChaufforNavnColumn) = value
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

End Class
