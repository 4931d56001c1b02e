Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPushToDagsPlan"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPushToDagsPlan
    Inherits Global.System.Data.DataSet

    Private tablePass As PassDataTable

    Private tableAfgTure As AfgTureDataTable

    Private tableModtTure As ModtTureDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPushToDagsPlan = CType(MyBase.Clone,dsPushToDagsPlan)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePass = CType(MyBase.Tables("Pass"),PassDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePass) Is Nothing) Then
                Me.tablePass.InitVars
            End If
        End If
        Me.tableAfgTure = CType(MyBase.Tables("AfgTure"),AfgTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAfgTure) Is Nothing) Then
                Me.tableAfgTure.InitVars
            End If
        End If
        Me.tableModtTure = CType(MyBase.Tables("ModtTure"),ModtTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModtTure) Is Nothing) Then
                Me.tableModtTure.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsPushToDagsPlan"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPushToDagsPlan.xsd"
        Me.EnforceConstraints = true
        Me.tablePass = New PassDataTable()
        MyBase.Tables.Add(Me.tablePass)
        Me.tableAfgTure = New AfgTureDataTable()
        MyBase.Tables.Add(Me.tableAfgTure)
        Me.tableModtTure = New ModtTureDataTable()
        MyBase.Tables.Add(Me.tableModtTure)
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
    Partial Public Class PassDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Pass"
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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PassRow
            Get
                Return CType(Me.Rows(index),PassRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassDataTable = CType(MyBase.Clone,PassDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKoreTurIdent.AllowDBNull = false
            Me.columnDato.ReadOnly = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AfgTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of AfgTureRow)

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AfgTure"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurIdent
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AfgTureRow
            Get
                Return CType(Me.Rows(index),AfgTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AfgTureDataTable = CType(MyBase.Clone,AfgTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AfgTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurIdent}, true))
            Me.columnKoreTurIdent.AllowDBNull = false
            Me.columnKoreTurIdent.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AfgTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AfgTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ModtTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModtTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ModtTure"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ModtTureRow
            Get
                Return CType(Me.Rows(index),ModtTureRow)
            End Get
        End Property

        Public Overloads Sub AddModtTureRow(ByVal row As ModtTureRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByKoreTurIDDato(ByVal KoreTurID As Long, ByVal Dato As Date) As ModtTureRow
            Return CType(Me.Rows.Find(New Object() {KoreTurID, Dato}),ModtTureRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ModtTureDataTable = CType(MyBase.Clone,ModtTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModtTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID, Me.columnDato}, true))
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnDato.AllowDBNull = false
        End Sub

        Public Function NewModtTureRow() As ModtTureRow
            Return CType(Me.NewRow,ModtTureRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModtTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModtTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PassRow
        Inherits Global.System.Data.DataRow

        Private tablePass As PassDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePass = CType(Me.Table,PassDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePass.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePass.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tablePass.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tablePass.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePass.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'Pass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePass.DatoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AfgTureRow
        Inherits Global.System.Data.DataRow

        Private tableAfgTure As AfgTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAfgTure = CType(Me.Table,AfgTureDataTable)
        End Sub

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableAfgTure.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableAfgTure.KoreTurIdentColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ModtTureRow
        Inherits Global.System.Data.DataRow

        Private tableModtTure As ModtTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModtTure = CType(Me.Table,ModtTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableModtTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableModtTure.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Return CType(Me(Me.tableModtTure.DatoColumn),Date)
            End Get
            Set
                Me(Me.tableModtTure.DatoColumn) = value
            End Set
        End Property

    End Class

End Class
