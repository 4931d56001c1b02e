Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOverenskomst"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsOverenskomst
    Inherits Global.System.Data.DataSet

    Private tableOverenskomst As OverenskomstDataTable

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
    Public ReadOnly Property Overenskomst() As OverenskomstDataTable
        Get
            Return Me.tableOverenskomst
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsOverenskomst = CType(MyBase.Clone,dsOverenskomst)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOverenskomst = CType(MyBase.Tables("Overenskomst"),OverenskomstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOverenskomst) Is Nothing) Then
                Me.tableOverenskomst.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsOverenskomst"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOverenskomst.xsd"
        Me.EnforceConstraints = true
        Me.tableOverenskomst = New OverenskomstDataTable()
        MyBase.Tables.Add(Me.tableOverenskomst)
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
    Partial Public Class OverenskomstDataTable
        Inherits Global.System.Data.TypedTableBase(Of OverenskomstRow)

        Private columnOverenskomstID As Global.System.Data.DataColumn

        Private columnStartDato As Global.System.Data.DataColumn

        Private columnSlutDato As Global.System.Data.DataColumn

        Private columnProvision As Global.System.Data.DataColumn

        Private columnUgeTimer As Global.System.Data.DataColumn

        Private columnUgevagter As Global.System.Data.DataColumn

        Private columnGarantiLon As Global.System.Data.DataColumn

        Private columnGarantiReduktion As Global.System.Data.DataColumn

        Private columnFerieDagLon As Global.System.Data.DataColumn

        Private columnBonusGrense As Global.System.Data.DataColumn

        Private columnBonusProvision As Global.System.Data.DataColumn

        Private columnBonusReduktion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Overenskomst"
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

        Public ReadOnly Property StartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDato
            End Get
        End Property

        Public ReadOnly Property SlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlutDato
            End Get
        End Property

        Public ReadOnly Property ProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvision
            End Get
        End Property

        Public ReadOnly Property UgeTimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgeTimer
            End Get
        End Property

        Public ReadOnly Property UgevagterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgevagter
            End Get
        End Property

        Public ReadOnly Property GarantiLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarantiLon
            End Get
        End Property

        Public ReadOnly Property GarantiReduktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarantiReduktion
            End Get
        End Property

        Public ReadOnly Property FerieDagLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFerieDagLon
            End Get
        End Property

        Public ReadOnly Property BonusGrenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusGrense
            End Get
        End Property

        Public ReadOnly Property BonusProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusProvision
            End Get
        End Property

        Public ReadOnly Property BonusReduktionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusReduktion
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OverenskomstRow
            Get
                Return CType(Me.Rows(index),OverenskomstRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OverenskomstDataTable = CType(MyBase.Clone,OverenskomstDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OverenskomstDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOverenskomstID = MyBase.Columns("OverenskomstID")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSlutDato = MyBase.Columns("SlutDato")
            Me.columnProvision = MyBase.Columns("Provision")
            Me.columnUgeTimer = MyBase.Columns("UgeTimer")
            Me.columnUgevagter = MyBase.Columns("Ugevagter")
            Me.columnGarantiLon = MyBase.Columns("GarantiLon")
            Me.columnGarantiReduktion = MyBase.Columns("GarantiReduktion")
            Me.columnFerieDagLon = MyBase.Columns("FerieDagLon")
            Me.columnBonusGrense = MyBase.Columns("BonusGrense")
            Me.columnBonusProvision = MyBase.Columns("BonusProvision")
            Me.columnBonusReduktion = MyBase.Columns("BonusReduktion")
        End Sub

        Private Sub InitClass()
            Me.columnOverenskomstID = New Global.System.Data.DataColumn("OverenskomstID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverenskomstID)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSlutDato = New Global.System.Data.DataColumn("SlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutDato)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnUgeTimer = New Global.System.Data.DataColumn("UgeTimer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgeTimer)
            Me.columnUgevagter = New Global.System.Data.DataColumn("Ugevagter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgevagter)
            Me.columnGarantiLon = New Global.System.Data.DataColumn("GarantiLon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarantiLon)
            Me.columnGarantiReduktion = New Global.System.Data.DataColumn("GarantiReduktion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarantiReduktion)
            Me.columnFerieDagLon = New Global.System.Data.DataColumn("FerieDagLon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFerieDagLon)
            Me.columnBonusGrense = New Global.System.Data.DataColumn("BonusGrense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusGrense)
            Me.columnBonusProvision = New Global.System.Data.DataColumn("BonusProvision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusProvision)
            Me.columnBonusReduktion = New Global.System.Data.DataColumn("BonusReduktion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonusReduktion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOverenskomstID}, true))
            Me.columnOverenskomstID.AutoIncrement = true
            Me.columnOverenskomstID.AutoIncrementSeed = -1
            Me.columnOverenskomstID.AutoIncrementStep = -1
            Me.columnOverenskomstID.AllowDBNull = false
            Me.columnOverenskomstID.ReadOnly = true
            Me.columnOverenskomstID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OverenskomstRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OverenskomstRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OverenskomstRow
        Inherits Global.System.Data.DataRow

        Private tableOverenskomst As OverenskomstDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOverenskomst = CType(Me.Table,OverenskomstDataTable)
        End Sub

        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.StartDatoColumn) = value
            End Set
        End Property

        Public Property SlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.SlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlutDato' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.SlutDatoColumn) = value
            End Set
        End Property

        Public Property Provision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.ProvisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provision' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.ProvisionColumn) = value
            End Set
        End Property

        Public Property UgeTimer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.UgeTimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UgeTimer' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.UgeTimerColumn) = value
            End Set
        End Property

        Public Property Ugevagter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.UgevagterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugevagter' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.UgevagterColumn) = value
            End Set
        End Property

        Public Property GarantiLon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.GarantiLonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GarantiLon' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.GarantiLonColumn) = value
            End Set
        End Property

        Public Property GarantiReduktion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.GarantiReduktionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GarantiReduktion' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.GarantiReduktionColumn) = value
            End Set
        End Property

        Public Property FerieDagLon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.FerieDagLonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FerieDagLon' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.FerieDagLonColumn) = value
            End Set
        End Property

        Public Property BonusGrense() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.BonusGrenseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusGrense' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.BonusGrenseColumn) = value
            End Set
        End Property

        Public Property BonusProvision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.BonusProvisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusProvision' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.BonusProvisionColumn) = value
            End Set
        End Property

        Public Property BonusReduktion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOverenskomst.BonusReduktionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusReduktion' in table 'Overenskomst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOverenskomst.BonusReduktionColumn) = value
            End Set
        End Property

    End Class

End Class
