Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSatser"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSatser
    Inherits Global.System.Data.DataSet

    Private tableSatsTyper As SatsTyperDataTable

    Private tableSatser As SatserDataTable

    Private tableDagsSatser As DagsSatserDataTable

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
    Public ReadOnly Property SatsTyper() As SatsTyperDataTable
        Get
            Return Me.tableSatsTyper
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satser() As SatserDataTable
        Get
            Return Me.tableSatser
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSatser = CType(MyBase.Clone,dsSatser)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSatsTyper = CType(MyBase.Tables("SatsTyper"),SatsTyperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatsTyper) Is Nothing) Then
                Me.tableSatsTyper.InitVars
            End If
        End If
        Me.tableSatser = CType(MyBase.Tables("Satser"),SatserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatser) Is Nothing) Then
                Me.tableSatser.InitVars
            End If
        End If
        Me.tableDagsSatser = CType(MyBase.Tables("DagsSatser"),DagsSatserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDagsSatser) Is Nothing) Then
                Me.tableDagsSatser.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsSatser"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSatser.xsd"
        Me.EnforceConstraints = true
        Me.tableSatsTyper = New SatsTyperDataTable()
        MyBase.Tables.Add(Me.tableSatsTyper)
        Me.tableSatser = New SatserDataTable()
        MyBase.Tables.Add(Me.tableSatser)
        Me.tableDagsSatser = New DagsSatserDataTable()
        MyBase.Tables.Add(Me.tableDagsSatser)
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SatsTyperDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatsTyperRow)

        Private columnSatsTypeID As Global.System.Data.DataColumn

        Private columnSatstype As Global.System.Data.DataColumn

        Private columnSatsTypeGruppe As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SatsTyper"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property SatsTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsTypeID
            End Get
        End Property

        Public ReadOnly Property SatstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatstype
            End Get
        End Property

        Public ReadOnly Property SatsTypeGruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsTypeGruppe
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SatsTyperRow
            Get
                Return CType(Me.Rows(index),SatsTyperRow)
            End Get
        End Property

        Public Overloads Sub AddSatsTyperRow(ByVal row As SatsTyperRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySatsTypeID(ByVal SatsTypeID As Integer) As SatsTyperRow
            Return CType(Me.Rows.Find(New Object() {SatsTypeID}),SatsTyperRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SatsTyperDataTable = CType(MyBase.Clone,SatsTyperDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SatsTyperDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSatsTypeID = MyBase.Columns("SatsTypeID")
            Me.columnSatstype = MyBase.Columns("Satstype")
            Me.columnSatsTypeGruppe = MyBase.Columns("SatsTypeGruppe")
        End Sub

        Private Sub InitClass()
            Me.columnSatsTypeID = New Global.System.Data.DataColumn("SatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeID)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
            Me.columnSatsTypeGruppe = New Global.System.Data.DataColumn("SatsTypeGruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeGruppe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSatsTypeID}, true))
            Me.columnSatsTypeID.AutoIncrement = true
            Me.columnSatsTypeID.AutoIncrementSeed = -1
            Me.columnSatsTypeID.AutoIncrementStep = -1
            Me.columnSatsTypeID.AllowDBNull = false
            Me.columnSatsTypeID.ReadOnly = true
            Me.columnSatsTypeID.Unique = true
            Me.columnSatstype.MaxLength = 64
            Me.columnSatsTypeGruppe.MaxLength = 1
        End Sub

        Public Function NewSatsTyperRow() As SatsTyperRow
            Return CType(Me.NewRow,SatsTyperRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SatsTyperRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SatsTyperRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SatserDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatserRow)

        Private columnSatsID As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Private columnFra As Global.System.Data.DataColumn

        Private columnTil As Global.System.Data.DataColumn

        Private columnSats As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Satser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property SatsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsID
            End Get
        End Property

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public ReadOnly Property FraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra
            End Get
        End Property

        Public ReadOnly Property TilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTil
            End Get
        End Property

        Public ReadOnly Property SatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSats
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SatserRow
            Get
                Return CType(Me.Rows(index),SatserRow)
            End Get
        End Property

        Public Overloads Sub AddSatserRow(ByVal row As SatserRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySatsID(ByVal SatsID As Integer) As SatserRow
            Return CType(Me.Rows.Find(New Object() {SatsID}),SatserRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SatserDataTable = CType(MyBase.Clone,SatserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SatserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSatsID = MyBase.Columns("SatsID")
            Me.columnSatsType = MyBase.Columns("SatsType")
            Me.columnFra = MyBase.Columns("Fra")
            Me.columnTil = MyBase.Columns("Til")
            Me.columnSats = MyBase.Columns("Sats")
        End Sub

        Private Sub InitClass()
            Me.columnSatsID = New Global.System.Data.DataColumn("SatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsID)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
            Me.columnFra = New Global.System.Data.DataColumn("Fra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra)
            Me.columnTil = New Global.System.Data.DataColumn("Til", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTil)
            Me.columnSats = New Global.System.Data.DataColumn("Sats", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSats)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSatsID}, true))
            Me.columnSatsID.AutoIncrement = true
            Me.columnSatsID.AutoIncrementSeed = -1
            Me.columnSatsID.AutoIncrementStep = -1
            Me.columnSatsID.AllowDBNull = false
            Me.columnSatsID.ReadOnly = true
            Me.columnSatsID.Unique = true
        End Sub

        Public Function NewSatserRow() As SatserRow
            Return CType(Me.NewRow,SatserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SatserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SatserRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DagsSatserDataTable
        Inherits Global.System.Data.TypedTableBase(Of DagsSatserRow)

        Private columnSatsID As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Private columnSats As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DagsSatser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property SatsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsID
            End Get
        End Property

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public ReadOnly Property SatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSats
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DagsSatserRow
            Get
                Return CType(Me.Rows(index),DagsSatserRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DagsSatserDataTable = CType(MyBase.Clone,DagsSatserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DagsSatserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSatsID = MyBase.Columns("SatsID")
            Me.columnSatsType = MyBase.Columns("SatsType")
            Me.columnSats = MyBase.Columns("Sats")
        End Sub

        Private Sub InitClass()
            Me.columnSatsID = New Global.System.Data.DataColumn("SatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsID)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
            Me.columnSats = New Global.System.Data.DataColumn("Sats", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSats)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSatsID}, true))
            Me.columnSatsID.AllowDBNull = false
            Me.columnSatsID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DagsSatserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DagsSatserRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatsTyperRow
        Inherits Global.System.Data.DataRow

        Private tableSatsTyper As SatsTyperDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatsTyper = CType(Me.Table,SatsTyperDataTable)
        End Sub

        Public Property SatsTypeID() As Integer
            Get
                Return CType(Me(Me.tableSatsTyper.SatsTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSatsTyper.SatsTypeIDColumn) = value
            End Set
        End Property

        Public Property Satstype() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatsTyper.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'SatsTyper' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatsTyper.SatstypeColumn) = value
            End Set
        End Property

        Public Property SatsTypeGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatsTyper.SatsTypeGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsTypeGruppe' in table 'SatsTyper' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatsTyper.SatsTypeGruppeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatserRow
        Inherits Global.System.Data.DataRow

        Private tableSatser As SatserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatser = CType(Me.Table,SatserDataTable)
        End Sub

        Public Property SatsID() As Integer
            Get
                Return CType(Me(Me.tableSatser.SatsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSatser.SatsIDColumn) = value
            End Set
        End Property

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSatser.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'Satser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatser.SatsTypeColumn) = value
            End Set
        End Property

        Public Property Fra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatser.FraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fra' in table 'Satser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatser.FraColumn) = value
            End Set
        End Property

        Public Property Til() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatser.TilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Til' in table 'Satser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatser.TilColumn) = value
            End Set
        End Property

        Public Property Sats() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatser.SatsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sats' in table 'Satser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatser.SatsColumn) = value
            End Set
        End Property

        Public Sub SetTilNull()
            Me(Me.tableSatser.TilColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DagsSatserRow
        Inherits Global.System.Data.DataRow

        Private tableDagsSatser As DagsSatserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDagsSatser = CType(Me.Table,DagsSatserDataTable)
        End Sub

        Public Property SatsID() As Integer
            Get
                Return CType(Me(Me.tableDagsSatser.SatsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDagsSatser.SatsIDColumn) = value
            End Set
        End Property

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDagsSatser.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'DagsSatser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsSatser.SatsTypeColumn) = value
            End Set
        End Property

        Public Property Sats() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDagsSatser.SatsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sats' in table 'DagsSatser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDagsSatser.SatsColumn) = value
            End Set
        End Property

    End Class

End Class
