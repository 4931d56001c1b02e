Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsKommuner"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsKommuner
    Inherits Global.System.Data.DataSet

    Private tableKommuner As KommunerDataTable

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
    Public ReadOnly Property Kommuner() As KommunerDataTable
        Get
            Return Me.tableKommuner
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsKommuner = CType(MyBase.Clone,dsKommuner)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKommuner = CType(MyBase.Tables("Kommuner"),KommunerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKommuner) Is Nothing) Then
                Me.tableKommuner.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsKommuner"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsKommuner.xsd"
        Me.EnforceConstraints = true
        Me.tableKommuner = New KommunerDataTable()
        MyBase.Tables.Add(Me.tableKommuner)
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

End Class
