Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRecalcMaster"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsRecalcMaster
    Inherits Global.System.Data.DataSet

    Private tableKorePlan As KorePlanDataTable

    Private tablePassager As PassagerDataTable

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
    Public ReadOnly Property KorePlan() As KorePlanDataTable
        Get
            Return Me.tableKorePlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Passager() As PassagerDataTable
        Get
            Return Me.tablePassager
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRecalcMaster = CType(MyBase.Clone,dsRecalcMaster)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKorePlan = CType(MyBase.Tables("KorePlan"),KorePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlan) Is Nothing) Then
                Me.tableKorePlan.InitVars
            End If
        End If
        Me.tablePassager = CType(MyBase.Tables("Passager"),PassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassager) Is Nothing) Then
                Me.tablePassager.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsRecalcMaster"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRecalcMaster.xsd"
        Me.EnforceConstraints = true
        Me.tableKorePlan = New KorePlanDataTable()
        MyBase.Tables.Add(Me.tableKorePlan)
        Me.tablePassager = New PassagerDataTable()
        MyBase.Tables.Add(Me.tablePassager)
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

    Public Delegate Sub KorePlanRowChangeEventHandler(ByVal sender As Object, ByVal e As KorePlanRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KorePlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KorePlan"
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

        Public ReadOnly Property KoreTurIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurID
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

        Public ReadOnly Property AfgangStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfgangSted
            End Get
        End Property

        Public ReadOnly Property AnkomstStedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstSted
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KorePlanRow
            Get
                Return CType(Me.Rows(index),KorePlanRow)
            End Get
        End Property

        Public Event KorePlanRowChanging As KorePlanRowChangeEventHandler

        Public Event KorePlanRowChanged As KorePlanRowChangeEventHandler

        Public Event KorePlanRowDeleting As KorePlanRowChangeEventHandler

        Public Event KorePlanRowDeleted As KorePlanRowChangeEventHandler

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KorePlanDataTable = CType(MyBase.Clone,KorePlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KorePlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangSted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KorePlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KorePlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassagerRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnMasterStartDato As Global.System.Data.DataColumn

        Private columnMasterSlutDato As Global.System.Data.DataColumn

        Private columnKundeStartDato As Global.System.Data.DataColumn

        Private columnKundeSlutDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Passager"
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

        Public ReadOnly Property KundeStartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeStartDato
            End Get
        End Property

        Public ReadOnly Property KundeSlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeSlutDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PassagerRow
            Get
                Return CType(Me.Rows(index),PassagerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassagerDataTable = CType(MyBase.Clone,PassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnMasterStartDato = MyBase.Columns("MasterStartDato")
            Me.columnMasterSlutDato = MyBase.Columns("MasterSlutDato")
            Me.columnKundeStartDato = MyBase.Columns("KundeStartDato")
            Me.columnKundeSlutDato = MyBase.Columns("KundeSlutDato")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnMasterStartDato = New Global.System.Data.DataColumn("MasterStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStartDato)
            Me.columnMasterSlutDato = New Global.System.Data.DataColumn("MasterSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSlutDato)
            Me.columnKundeStartDato = New Global.System.Data.DataColumn("KundeStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeStartDato)
            Me.columnKundeSlutDato = New Global.System.Data.DataColumn("KundeSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeSlutDato)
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
            Me.columnMasterStartDato.ReadOnly = true
            Me.columnMasterSlutDato.ReadOnly = true
            Me.columnKundeStartDato.ReadOnly = true
            Me.columnKundeSlutDato.ReadOnly = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanRow
        Inherits Global.System.Data.DataRow

        Private tableKorePlan As KorePlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKorePlan = CType(Me.Table,KorePlanDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKorePlan.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlan.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AnkomstStedColumn) = value
            End Set
        End Property

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tableKorePlan.AfgangTidColumn)
        End Function

        Public Sub SetAfgangTidNull()
            Me(Me.tableKorePlan.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tableKorePlan.AnkomstTidColumn)
        End Function

        Public Sub SetAnkomstTidNull()
            Me(Me.tableKorePlan.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangStedNull()
            Me(Me.tableKorePlan.AfgangStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstStedNull()
            Me(Me.tableKorePlan.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PassagerRow
        Inherits Global.System.Data.DataRow

        Private tablePassager As PassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassager = CType(Me.Table,PassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tablePassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tablePassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tablePassager.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tablePassager.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassager.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassager.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassager.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassager.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.MasterSlutDatoColumn) = value
            End Set
        End Property

        Public Property KundeStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassager.KundeStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeStartDato' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.KundeStartDatoColumn) = value
            End Set
        End Property

        Public Property KundeSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePassager.KundeSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeSlutDato' in table 'Passager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassager.KundeSlutDatoColumn) = value
            End Set
        End Property

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tablePassager.AfgangTidColumn)
        End Function

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tablePassager.AnkomstTidColumn)
        End Function

        Public Function IsAfgangstedNull() As Boolean
            Return Me.IsNull(Me.tablePassager.AfgangstedColumn)
        End Function

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tablePassager.AnkomstStedColumn)
        End Function

        Public Function IsKundeStartDatoNull() As Boolean
            Return Me.IsNull(Me.tablePassager.KundeStartDatoColumn)
        End Function

        Public Function IsKundeSlutDatoNull() As Boolean
            Return Me.IsNull(Me.tablePassager.KundeSlutDatoColumn)
        End Function

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KorePlanRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KorePlanRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KorePlanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
