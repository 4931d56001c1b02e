Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsChaufforSetup"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsChaufforSetup
    Inherits Global.System.Data.DataSet

    Private tableChauffor As ChaufforDataTable

    Private tableUser As UserDataTable

    Private tableChaufforTimeSats As ChaufforTimeSatsDataTable

    Private tableChaufforList As ChaufforListDataTable

    Private tableChaufforLogin As ChaufforLoginDataTable

    Private tablechAfregningGruppe As chAfregningGruppeDataTable

    Private tablechKilometerSatser As chKilometerSatserDataTable

    Private tablechKilometerSatserEdit As chKilometerSatserEditDataTable

    Private tableChaufforKorselTimeSatser As ChaufforKorselTimeSatserDataTable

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
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChaufforTimeSats() As ChaufforTimeSatsDataTable
        Get
            Return Me.tableChaufforTimeSats
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChaufforList() As ChaufforListDataTable
        Get
            Return Me.tableChaufforList
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChaufforLogin() As ChaufforLoginDataTable
        Get
            Return Me.tableChaufforLogin
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chAfregningGruppe() As chAfregningGruppeDataTable
        Get
            Return Me.tablechAfregningGruppe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chKilometerSatser() As chKilometerSatserDataTable
        Get
            Return Me.tablechKilometerSatser
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsChaufforSetup = CType(MyBase.Clone,dsChaufforSetup)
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
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableChaufforTimeSats = CType(MyBase.Tables("ChaufforTimeSats"),ChaufforTimeSatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforTimeSats) Is Nothing) Then
                Me.tableChaufforTimeSats.InitVars
            End If
        End If
        Me.tableChaufforList = CType(MyBase.Tables("ChaufforList"),ChaufforListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforList) Is Nothing) Then
                Me.tableChaufforList.InitVars
            End If
        End If
        Me.tableChaufforLogin = CType(MyBase.Tables("ChaufforLogin"),ChaufforLoginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforLogin) Is Nothing) Then
                Me.tableChaufforLogin.InitVars
            End If
        End If
        Me.tablechAfregningGruppe = CType(MyBase.Tables("chAfregningGruppe"),chAfregningGruppeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechAfregningGruppe) Is Nothing) Then
                Me.tablechAfregningGruppe.InitVars
            End If
        End If
        Me.tablechKilometerSatser = CType(MyBase.Tables("chKilometerSatser"),chKilometerSatserDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechKilometerSatser) Is Nothing) Then
                Me.tablechKilometerSatser.InitVars
            End If
        End If
        Me.tablechKilometerSatserEdit = CType(MyBase.Tables("chKilometerSatserEdit"),chKilometerSatserEditDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechKilometerSatserEdit) Is Nothing) Then
                Me.tablechKilometerSatserEdit.InitVars
            End If
        End If
        Me.tableChaufforKorselTimeSatser = CType(MyBase.Tables("ChaufforKorselTimeSatser"),ChaufforKorselTimeSatserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforKorselTimeSatser) Is Nothing) Then
                Me.tableChaufforKorselTimeSatser.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsChaufforSetup"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsChaufforSetup.xsd"
        Me.EnforceConstraints = true
        Me.tableChauffor = New ChaufforDataTable()
        MyBase.Tables.Add(Me.tableChauffor)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableChaufforTimeSats = New ChaufforTimeSatsDataTable()
        MyBase.Tables.Add(Me.tableChaufforTimeSats)
        Me.tableChaufforList = New ChaufforListDataTable()
        MyBase.Tables.Add(Me.tableChaufforList)
        Me.tableChaufforLogin = New ChaufforLoginDataTable()
        MyBase.Tables.Add(Me.tableChaufforLogin)
        Me.tablechAfregningGruppe = New chAfregningGruppeDataTable()
        MyBase.Tables.Add(Me.tablechAfregningGruppe)
        Me.tablechKilometerSatser = New chKilometerSatserDataTable()
        MyBase.Tables.Add(Me.tablechKilometerSatser)
        Me.tablechKilometerSatserEdit = New chKilometerSatserEditDataTable()
        MyBase.Tables.Add(Me.tablechKilometerSatserEdit)
        Me.tableChaufforKorselTimeSatser = New ChaufforKorselTimeSatserDataTable()
        MyBase.Tables.Add(Me.tableChaufforKorselTimeSatser)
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

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnAflonning As Global.System.Data.DataColumn

        Private columnUgeVagter As Global.System.Data.DataColumn

        Private columnUgeTimer As Global.System.Data.DataColumn

        Private columnBeregnLon As Global.System.Data.DataColumn

        Private columnHideOmsatning As Global.System.Data.DataColumn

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

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property AflonningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflonning
            End Get
        End Property

        Public ReadOnly Property UgeVagterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgeVagter
            End Get
        End Property

        Public ReadOnly Property UgeTimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgeTimer
            End Get
        End Property

        Public ReadOnly Property HideOmsatningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHideOmsatning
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

        Public Function FindByChaufforID(ByVal ChaufforID As Integer) As ChaufforRow
            Return CType(Me.Rows.Find(New Object() {ChaufforID}),ChaufforRow)
        End Function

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
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnAflonning = MyBase.Columns("Aflonning")
            Me.columnUgeVagter = MyBase.Columns("UgeVagter")
            Me.columnUgeTimer = MyBase.Columns("UgeTimer")
            Me.columnBeregnLon = MyBase.Columns("BeregnLon")
            Me.columnHideOmsatning = MyBase.Columns("HideOmsatning")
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
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnAflonning = New Global.System.Data.DataColumn("Aflonning", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflonning)
            Me.columnUgeVagter = New Global.System.Data.DataColumn("UgeVagter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgeVagter)
            Me.columnUgeTimer = New Global.System.Data.DataColumn("UgeTimer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgeTimer)
            Me.columnBeregnLon = New Global.System.Data.DataColumn("BeregnLon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnLon)
            Me.columnHideOmsatning = New Global.System.Data.DataColumn("HideOmsatning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHideOmsatning)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AutoIncrement = true
            Me.columnChaufforID.AutoIncrementSeed = -1
            Me.columnChaufforID.AutoIncrementStep = -1
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.ReadOnly = true
            Me.columnChaufforID.Unique = true
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnTimeStamp.ReadOnly = true
        End Sub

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
    Partial Public Class UserDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserRow)

        Private columnUserID As Global.System.Data.DataColumn

        Private columnCustID As Global.System.Data.DataColumn

        Private columnUserNavn As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnLoginTime As Global.System.Data.DataColumn

        Private columnLastLoginTime As Global.System.Data.DataColumn

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnVognID As Global.System.Data.DataColumn

        Private columnNavn As Global.System.Data.DataColumn

        Private columnTelefon1 As Global.System.Data.DataColumn

        Private columnTelefon2 As Global.System.Data.DataColumn

        Private columnMail As Global.System.Data.DataColumn

        Private columncurrAfdeling As Global.System.Data.DataColumn

        Private columncurrRegnskab As Global.System.Data.DataColumn

        Private columnsmtpServer As Global.System.Data.DataColumn

        Private columnsmtpPort As Global.System.Data.DataColumn

        Private columnmailUsr As Global.System.Data.DataColumn

        Private columnmailPwd As Global.System.Data.DataColumn

        Private columnuseCredentials As Global.System.Data.DataColumn

        Private columnuseSSL As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "User"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        Public ReadOnly Property CustIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustID
            End Get
        End Property

        Public ReadOnly Property UserNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserNavn
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property LoginTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginTime
            End Get
        End Property

        Public ReadOnly Property LastLoginTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLoginTime
            End Get
        End Property

        Public ReadOnly Property ChaufforIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforID
            End Get
        End Property

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public ReadOnly Property NavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavn
            End Get
        End Property

        Public ReadOnly Property Telefon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon1
            End Get
        End Property

        Public ReadOnly Property Telefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon2
            End Get
        End Property

        Public ReadOnly Property MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail
            End Get
        End Property

        Public ReadOnly Property currAfdelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrAfdeling
            End Get
        End Property

        Public ReadOnly Property currRegnskabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrRegnskab
            End Get
        End Property

        Public ReadOnly Property smtpServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtpServer
            End Get
        End Property

        Public ReadOnly Property smtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtpPort
            End Get
        End Property

        Public ReadOnly Property mailUsrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmailUsr
            End Get
        End Property

        Public ReadOnly Property mailPwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmailPwd
            End Get
        End Property

        Public ReadOnly Property useCredentialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseCredentials
            End Get
        End Property

        Public ReadOnly Property useSSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseSSL
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UserRow
            Get
                Return CType(Me.Rows(index),UserRow)
            End Get
        End Property

        Public Overloads Sub AddUserRow(ByVal row As UserRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserDataTable = CType(MyBase.Clone,UserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCustID = MyBase.Columns("CustID")
            Me.columnUserNavn = MyBase.Columns("UserNavn")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnLoginTime = MyBase.Columns("LoginTime")
            Me.columnLastLoginTime = MyBase.Columns("LastLoginTime")
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnNavn = MyBase.Columns("Navn")
            Me.columnTelefon1 = MyBase.Columns("Telefon1")
            Me.columnTelefon2 = MyBase.Columns("Telefon2")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columncurrAfdeling = MyBase.Columns("currAfdeling")
            Me.columncurrRegnskab = MyBase.Columns("currRegnskab")
            Me.columnsmtpServer = MyBase.Columns("smtpServer")
            Me.columnsmtpPort = MyBase.Columns("smtpPort")
            Me.columnmailUsr = MyBase.Columns("mailUsr")
            Me.columnmailPwd = MyBase.Columns("mailPwd")
            Me.columnuseCredentials = MyBase.Columns("useCredentials")
            Me.columnuseSSL = MyBase.Columns("useSSL")
        End Sub

        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCustID = New Global.System.Data.DataColumn("CustID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustID)
            Me.columnUserNavn = New Global.System.Data.DataColumn("UserNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserNavn)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnLoginTime = New Global.System.Data.DataColumn("LoginTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginTime)
            Me.columnLastLoginTime = New Global.System.Data.DataColumn("LastLoginTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLoginTime)
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.columnTelefon1 = New Global.System.Data.DataColumn("Telefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon1)
            Me.columnTelefon2 = New Global.System.Data.DataColumn("Telefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon2)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.columncurrAfdeling = New Global.System.Data.DataColumn("currAfdeling", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrAfdeling)
            Me.columncurrRegnskab = New Global.System.Data.DataColumn("currRegnskab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrRegnskab)
            Me.columnsmtpServer = New Global.System.Data.DataColumn("smtpServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtpServer)
            Me.columnsmtpPort = New Global.System.Data.DataColumn("smtpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtpPort)
            Me.columnmailUsr = New Global.System.Data.DataColumn("mailUsr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmailUsr)
            Me.columnmailPwd = New Global.System.Data.DataColumn("mailPwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmailPwd)
            Me.columnuseCredentials = New Global.System.Data.DataColumn("useCredentials", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuseCredentials)
            Me.columnuseSSL = New Global.System.Data.DataColumn("useSSL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuseSSL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AutoIncrement = true
            Me.columnUserID.AutoIncrementSeed = -1
            Me.columnUserID.AutoIncrementStep = -1
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.ReadOnly = true
            Me.columnUserID.Unique = true
            Me.columnCustID.AllowDBNull = false
            Me.columnUserNavn.AllowDBNull = false
            Me.columnPassword.AllowDBNull = false
            Me.columncurrAfdeling.AllowDBNull = false
            Me.columncurrRegnskab.AllowDBNull = false
            Me.columnuseCredentials.AllowDBNull = false
            Me.columnuseSSL.AllowDBNull = false
        End Sub

        Public Function NewUserRow() As UserRow
            Return CType(Me.NewRow,UserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforTimeSatsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforTimeSatsRow)

        Private columnSatsTypeID As Global.System.Data.DataColumn

        Private columnSatstype As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforTimeSats"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforTimeSatsRow
            Get
                Return CType(Me.Rows(index),ChaufforTimeSatsRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforTimeSatsDataTable = CType(MyBase.Clone,ChaufforTimeSatsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforTimeSatsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSatsTypeID = MyBase.Columns("SatsTypeID")
            Me.columnSatstype = MyBase.Columns("Satstype")
        End Sub

        Private Sub InitClass()
            Me.columnSatsTypeID = New Global.System.Data.DataColumn("SatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsTypeID)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSatsTypeID}, true))
            Me.columnSatsTypeID.AllowDBNull = false
            Me.columnSatsTypeID.Unique = true
            Me.columnSatstype.MaxLength = 64
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforTimeSatsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforTimeSatsRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforListDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforListRow)

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnAfregningsform As Global.System.Data.DataColumn

        Private columnProvisionID As Global.System.Data.DataColumn

        Private columnProvision As Global.System.Data.DataColumn

        Private columnkmProvision As Global.System.Data.DataColumn

        Private columnKorselTimeSatsTypeID As Global.System.Data.DataColumn

        Private columnKorselTimeSatsType As Global.System.Data.DataColumn

        Private columnVarkstedTimeSatsTypeID As Global.System.Data.DataColumn

        Private columnVarkstedTimeSatsType As Global.System.Data.DataColumn

        Private columnAndetTimeSatsTypeID As Global.System.Data.DataColumn

        Private columnAndetTimeSatsType As Global.System.Data.DataColumn

        Private columnFastKilometerSatsID As Global.System.Data.DataColumn

        Private columnFastKilometerSats As Global.System.Data.DataColumn

        Private columnFastTimeSatsID As Global.System.Data.DataColumn

        Private columnFastTimeSats As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforList"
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

        Public ReadOnly Property ProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvision
            End Get
        End Property

        Public ReadOnly Property kmProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmProvision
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

        Public ReadOnly Property FastKilometerSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastKilometerSats
            End Get
        End Property

        Public ReadOnly Property FastTimeSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastTimeSats
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforListRow
            Get
                Return CType(Me.Rows(index),ChaufforListRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforListDataTable = CType(MyBase.Clone,ChaufforListDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforListDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnAfregningsform = MyBase.Columns("Afregningsform")
            Me.columnProvisionID = MyBase.Columns("ProvisionID")
            Me.columnProvision = MyBase.Columns("Provision")
            Me.columnkmProvision = MyBase.Columns("kmProvision")
            Me.columnKorselTimeSatsTypeID = MyBase.Columns("KorselTimeSatsTypeID")
            Me.columnKorselTimeSatsType = MyBase.Columns("KorselTimeSatsType")
            Me.columnVarkstedTimeSatsTypeID = MyBase.Columns("VarkstedTimeSatsTypeID")
            Me.columnVarkstedTimeSatsType = MyBase.Columns("VarkstedTimeSatsType")
            Me.columnAndetTimeSatsTypeID = MyBase.Columns("AndetTimeSatsTypeID")
            Me.columnAndetTimeSatsType = MyBase.Columns("AndetTimeSatsType")
            Me.columnFastKilometerSatsID = MyBase.Columns("FastKilometerSatsID")
            Me.columnFastKilometerSats = MyBase.Columns("FastKilometerSats")
            Me.columnFastTimeSatsID = MyBase.Columns("FastTimeSatsID")
            Me.columnFastTimeSats = MyBase.Columns("FastTimeSats")
        End Sub

        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnAfregningsform = New Global.System.Data.DataColumn("Afregningsform", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfregningsform)
            Me.columnProvisionID = New Global.System.Data.DataColumn("ProvisionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvisionID)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnkmProvision = New Global.System.Data.DataColumn("kmProvision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmProvision)
            Me.columnKorselTimeSatsTypeID = New Global.System.Data.DataColumn("KorselTimeSatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselTimeSatsTypeID)
            Me.columnKorselTimeSatsType = New Global.System.Data.DataColumn("KorselTimeSatsType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselTimeSatsType)
            Me.columnVarkstedTimeSatsTypeID = New Global.System.Data.DataColumn("VarkstedTimeSatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarkstedTimeSatsTypeID)
            Me.columnVarkstedTimeSatsType = New Global.System.Data.DataColumn("VarkstedTimeSatsType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarkstedTimeSatsType)
            Me.columnAndetTimeSatsTypeID = New Global.System.Data.DataColumn("AndetTimeSatsTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAndetTimeSatsTypeID)
            Me.columnAndetTimeSatsType = New Global.System.Data.DataColumn("AndetTimeSatsType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAndetTimeSatsType)
            Me.columnFastKilometerSatsID = New Global.System.Data.DataColumn("FastKilometerSatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastKilometerSatsID)
            Me.columnFastKilometerSats = New Global.System.Data.DataColumn("FastKilometerSats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastKilometerSats)
            Me.columnFastTimeSatsID = New Global.System.Data.DataColumn("FastTimeSatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastTimeSatsID)
            Me.columnFastTimeSats = New Global.System.Data.DataColumn("FastTimeSats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastTimeSats)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.Unique = true
            Me.columnChaufforNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforListRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforLoginDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforLoginRow)

        Private columnUserID As Global.System.Data.DataColumn

        Private columnUserNavn As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforLogin"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        Public ReadOnly Property UserNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserNavn
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforLoginRow
            Get
                Return CType(Me.Rows(index),ChaufforLoginRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforLoginDataTable = CType(MyBase.Clone,ChaufforLoginDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforLoginDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUserNavn = MyBase.Columns("UserNavn")
            Me.columnPassword = MyBase.Columns("Password")
        End Sub

        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserNavn = New Global.System.Data.DataColumn("UserNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserNavn)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforLoginRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforLoginRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chAfregningGruppeDataTable
        Inherits Global.System.Data.TypedTableBase(Of chAfregningGruppeRow)

        Private columnchAfregningGruppeID As Global.System.Data.DataColumn

        Private columnchAfregningGruppe As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chAfregningGruppe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As chAfregningGruppeRow
            Get
                Return CType(Me.Rows(index),chAfregningGruppeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chAfregningGruppeDataTable = CType(MyBase.Clone,chAfregningGruppeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chAfregningGruppeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchAfregningGruppeID = MyBase.Columns("chAfregningGruppeID")
            Me.columnchAfregningGruppe = MyBase.Columns("chAfregningGruppe")
        End Sub

        Private Sub InitClass()
            Me.columnchAfregningGruppeID = New Global.System.Data.DataColumn("chAfregningGruppeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningGruppeID)
            Me.columnchAfregningGruppe = New Global.System.Data.DataColumn("chAfregningGruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningGruppe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchAfregningGruppeID}, true))
            Me.columnchAfregningGruppeID.AllowDBNull = false
            Me.columnchAfregningGruppeID.Unique = true
            Me.columnchAfregningGruppe.MaxLength = 32
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chAfregningGruppeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chAfregningGruppeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chKilometerSatserDataTable
        Inherits Global.System.Data.TypedTableBase(Of chKilometerSatserRow)

        Private columnchKilometerSatsID As Global.System.Data.DataColumn

        Private columnchAfregningGruppe As Global.System.Data.DataColumn

        Private columnSatstype As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chKilometerSatser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property SatstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatstype
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As chKilometerSatserRow
            Get
                Return CType(Me.Rows(index),chKilometerSatserRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chKilometerSatserDataTable = CType(MyBase.Clone,chKilometerSatserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chKilometerSatserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchKilometerSatsID = MyBase.Columns("chKilometerSatsID")
            Me.columnchAfregningGruppe = MyBase.Columns("chAfregningGruppe")
            Me.columnSatstype = MyBase.Columns("Satstype")
        End Sub

        Private Sub InitClass()
            Me.columnchKilometerSatsID = New Global.System.Data.DataColumn("chKilometerSatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchKilometerSatsID)
            Me.columnchAfregningGruppe = New Global.System.Data.DataColumn("chAfregningGruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningGruppe)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchKilometerSatsID}, true))
            Me.columnchKilometerSatsID.AllowDBNull = false
            Me.columnchKilometerSatsID.Unique = true
            Me.columnchAfregningGruppe.MaxLength = 32
            Me.columnSatstype.MaxLength = 64
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chKilometerSatserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chKilometerSatserRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chKilometerSatserEditDataTable
        Inherits Global.System.Data.TypedTableBase(Of chKilometerSatserEditRow)

        Private columnchKilometerSatsID As Global.System.Data.DataColumn

        Private columnchAfregningGruppe As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chKilometerSatserEdit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As chKilometerSatserEditRow
            Get
                Return CType(Me.Rows(index),chKilometerSatserEditRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chKilometerSatserEditDataTable = CType(MyBase.Clone,chKilometerSatserEditDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chKilometerSatserEditDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchKilometerSatsID = MyBase.Columns("chKilometerSatsID")
            Me.columnchAfregningGruppe = MyBase.Columns("chAfregningGruppe")
            Me.columnSatsType = MyBase.Columns("SatsType")
        End Sub

        Private Sub InitClass()
            Me.columnchKilometerSatsID = New Global.System.Data.DataColumn("chKilometerSatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchKilometerSatsID)
            Me.columnchAfregningGruppe = New Global.System.Data.DataColumn("chAfregningGruppe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningGruppe)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchKilometerSatsID}, true))
            Me.columnchKilometerSatsID.AutoIncrement = true
            Me.columnchKilometerSatsID.AutoIncrementSeed = -1
            Me.columnchKilometerSatsID.AutoIncrementStep = -1
            Me.columnchKilometerSatsID.AllowDBNull = false
            Me.columnchKilometerSatsID.ReadOnly = true
            Me.columnchKilometerSatsID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chKilometerSatserEditRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chKilometerSatserEditRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforKorselTimeSatserDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforKorselTimeSatserRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforKorselTimeSatser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ChaufforIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforID
            End Get
        End Property

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforKorselTimeSatserRow
            Get
                Return CType(Me.Rows(index),ChaufforKorselTimeSatserRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforKorselTimeSatserDataTable = CType(MyBase.Clone,ChaufforKorselTimeSatserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforKorselTimeSatserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnSatsType = MyBase.Columns("SatsType")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforKorselTimeSatserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforKorselTimeSatserRow)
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

        Public Property UgeVagter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.UgeVagterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UgeVagter' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.UgeVagterColumn) = value
            End Set
        End Property

        Public Property UgeTimer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.UgeTimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UgeTimer' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.UgeTimerColumn) = value
            End Set
        End Property

        Public Property HideOmsatning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChauffor.HideOmsatningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HideOmsatning' in table 'Chauffor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChauffor.HideOmsatningColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UserRow
        Inherits Global.System.Data.DataRow

        Private tableUser As UserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUser = CType(Me.Table,UserDataTable)
        End Sub

        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableUser.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableUser.UserIDColumn) = value
            End Set
        End Property

        Public Property CustID() As String
            Get
                Return CType(Me(Me.tableUser.CustIDColumn),String)
            End Get
            Set
                Me(Me.tableUser.CustIDColumn) = value
            End Set
        End Property

        Public Property UserNavn() As String
            Get
                Return CType(Me(Me.tableUser.UserNavnColumn),String)
            End Get
            Set
                Me(Me.tableUser.UserNavnColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return CType(Me(Me.tableUser.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableUser.PasswordColumn) = value
            End Set
        End Property

        Public Property LoginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUser.LoginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginTime' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.LoginTimeColumn) = value
            End Set
        End Property

        Public Property ChaufforID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUser.ChaufforIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforID' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property VognID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUser.VognIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognID' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.VognIDColumn) = value
            End Set
        End Property

        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tableUser.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.NavnColumn) = value
            End Set
        End Property

        Public Property currAfdeling() As Integer
            Get
                Return CType(Me(Me.tableUser.currAfdelingColumn),Integer)
            End Get
            Set
                Me(Me.tableUser.currAfdelingColumn) = value
            End Set
        End Property

        Public Property currRegnskab() As Integer
            Get
                Return CType(Me(Me.tableUser.currRegnskabColumn),Integer)
            End Get
            Set
                Me(Me.tableUser.currRegnskabColumn) = value
            End Set
        End Property

        Public Property useCredentials() As Boolean
            Get
                Return CType(Me(Me.tableUser.useCredentialsColumn),Boolean)
            End Get
            Set
                Me(Me.tableUser.useCredentialsColumn) = value
            End Set
        End Property

        Public Property useSSL() As Boolean
            Get
                Return CType(Me(Me.tableUser.useSSLColumn),Boolean)
            End Get
            Set
                Me(Me.tableUser.useSSLColumn) = value
            End Set
        End Property

        Public Sub SetLoginTimeNull()
            Me(Me.tableUser.LoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetLastLoginTimeNull()
            Me(Me.tableUser.LastLoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognIDNull()
            Me(Me.tableUser.VognIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTelefon1Null()
            Me(Me.tableUser.Telefon1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTelefon2Null()
            Me(Me.tableUser.Telefon2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMailNull()
            Me(Me.tableUser.MailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetsmtpServerNull()
            Me(Me.tableUser.smtpServerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetsmtpPortNull()
            Me(Me.tableUser.smtpPortColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetmailUsrNull()
            Me(Me.tableUser.mailUsrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetmailPwdNull()
            Me(Me.tableUser.mailPwdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforTimeSatsRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforTimeSats As ChaufforTimeSatsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforTimeSats = CType(Me.Table,ChaufforTimeSatsDataTable)
        End Sub

        Public Property SatsTypeID() As Integer
            Get
                Return CType(Me(Me.tableChaufforTimeSats.SatsTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableChaufforTimeSats.SatsTypeIDColumn) = value
            End Set
        End Property

        Public Property Satstype() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTimeSats.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'ChaufforTimeSats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTimeSats.SatstypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforListRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforList As ChaufforListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforList = CType(Me.Table,ChaufforListDataTable)
        End Sub

        Public Property ChaufforID() As Integer
            Get
                Return CType(Me(Me.tableChaufforList.ChaufforIDColumn),Integer)
            End Get
            Set
                Me(Me.tableChaufforList.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property Provision() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.ProvisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provision' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.ProvisionColumn) = value
            End Set
        End Property

        Public Property kmProvision() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.kmProvisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kmProvision' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.kmProvisionColumn) = value
            End Set
        End Property

        Public Property KorselTimeSatsType() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.KorselTimeSatsTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselTimeSatsType' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.KorselTimeSatsTypeColumn) = value
            End Set
        End Property

        Public Property VarkstedTimeSatsType() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.VarkstedTimeSatsTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VarkstedTimeSatsType' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.VarkstedTimeSatsTypeColumn) = value
            End Set
        End Property

        Public Property AndetTimeSatsType() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.AndetTimeSatsTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AndetTimeSatsType' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.AndetTimeSatsTypeColumn) = value
            End Set
        End Property

        Public Property FastKilometerSats() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.FastKilometerSatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastKilometerSats' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.FastKilometerSatsColumn) = value
            End Set
        End Property

        Public Property FastTimeSats() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforList.FastTimeSatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastTimeSats' in table 'ChaufforList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforList.FastTimeSatsColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforLoginRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforLogin As ChaufforLoginDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforLogin = CType(Me.Table,ChaufforLoginDataTable)
        End Sub

        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableChaufforLogin.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableChaufforLogin.UserIDColumn) = value
            End Set
        End Property

        Public Property UserNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforLogin.UserNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserNavn' in table 'ChaufforLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforLogin.UserNavnColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforLogin.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'ChaufforLogin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforLogin.PasswordColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chAfregningGruppeRow
        Inherits Global.System.Data.DataRow

        Private tablechAfregningGruppe As chAfregningGruppeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechAfregningGruppe = CType(Me.Table,chAfregningGruppeDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chKilometerSatserRow
        Inherits Global.System.Data.DataRow

        Private tablechKilometerSatser As chKilometerSatserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechKilometerSatser = CType(Me.Table,chKilometerSatserDataTable)
        End Sub

        Public Property Satstype() As String
            Get
                Try 
                    Return CType(Me(Me.tablechKilometerSatser.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'chKilometerSatser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechKilometerSatser.SatstypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chKilometerSatserEditRow
        Inherits Global.System.Data.DataRow

        Private tablechKilometerSatserEdit As chKilometerSatserEditDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechKilometerSatserEdit = CType(Me.Table,chKilometerSatserEditDataTable)
        End Sub

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechKilometerSatserEdit.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'chKilometerSatserEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechKilometerSatserEdit.SatsTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforKorselTimeSatserRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforKorselTimeSatser As ChaufforKorselTimeSatserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforKorselTimeSatser = CType(Me.Table,ChaufforKorselTimeSatserDataTable)
        End Sub

        Public Property ChaufforID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChaufforKorselTimeSatser.ChaufforIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforID' in table 'ChaufforKorselTimeSatser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforKorselTimeSatser.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChaufforKorselTimeSatser.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'ChaufforKorselTimeSatser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforKorselTimeSatser.SatsTypeColumn) = value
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
