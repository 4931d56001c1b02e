Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VagtPlan"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VagtPlan
    Inherits Global.System.Data.DataSet

    Private tableUser As UserDataTable

    Private tableVogne As VogneDataTable

    Private tableVagt As VagtDataTable

    Private tableVagtPlan As VagtPlanDataTable

    Private tableMasterVagtPlan As MasterVagtPlanDataTable

    Private tableVognTyper As VognTyperDataTable

    Private tablemobilVogne As mobilVogneDataTable

    Private tableChauffor As ChaufforDataTable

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
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vogne() As VogneDataTable
        Get
            Return Me.tableVogne
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vagt() As VagtDataTable
        Get
            Return Me.tableVagt
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VagtPlan() As VagtPlanDataTable
        Get
            Return Me.tableVagtPlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterVagtPlan() As MasterVagtPlanDataTable
        Get
            Return Me.tableMasterVagtPlan
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VognTyper() As VognTyperDataTable
        Get
            Return Me.tableVognTyper
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mobilVogne() As mobilVogneDataTable
        Get
            Return Me.tablemobilVogne
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chauffor() As ChaufforDataTable
        Get
            Return Me.tableChauffor
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As VagtPlan = CType(MyBase.Clone,VagtPlan)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableVogne = CType(MyBase.Tables("Vogne"),VogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVogne) Is Nothing) Then
                Me.tableVogne.InitVars
            End If
        End If
        Me.tableVagt = CType(MyBase.Tables("Vagt"),VagtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagt) Is Nothing) Then
                Me.tableVagt.InitVars
            End If
        End If
        Me.tableVagtPlan = CType(MyBase.Tables("VagtPlan"),VagtPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagtPlan) Is Nothing) Then
                Me.tableVagtPlan.InitVars
            End If
        End If
        Me.tableMasterVagtPlan = CType(MyBase.Tables("MasterVagtPlan"),MasterVagtPlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterVagtPlan) Is Nothing) Then
                Me.tableMasterVagtPlan.InitVars
            End If
        End If
        Me.tableVognTyper = CType(MyBase.Tables("VognTyper"),VognTyperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVognTyper) Is Nothing) Then
                Me.tableVognTyper.InitVars
            End If
        End If
        Me.tablemobilVogne = CType(MyBase.Tables("mobilVogne"),mobilVogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemobilVogne) Is Nothing) Then
                Me.tablemobilVogne.InitVars
            End If
        End If
        Me.tableChauffor = CType(MyBase.Tables("Chauffor"),ChaufforDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChauffor) Is Nothing) Then
                Me.tableChauffor.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "VagtPlan"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VagtPlan.xsd"
        Me.EnforceConstraints = true
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableVogne = New VogneDataTable()
        MyBase.Tables.Add(Me.tableVogne)
        Me.tableVagt = New VagtDataTable()
        MyBase.Tables.Add(Me.tableVagt)
        Me.tableVagtPlan = New VagtPlanDataTable()
        MyBase.Tables.Add(Me.tableVagtPlan)
        Me.tableMasterVagtPlan = New MasterVagtPlanDataTable()
        MyBase.Tables.Add(Me.tableMasterVagtPlan)
        Me.tableVognTyper = New VognTyperDataTable()
        MyBase.Tables.Add(Me.tableVognTyper)
        Me.tablemobilVogne = New mobilVogneDataTable()
        MyBase.Tables.Add(Me.tablemobilVogne)
        Me.tableChauffor = New ChaufforDataTable()
        MyBase.Tables.Add(Me.tableChauffor)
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
    Partial Public Class UserDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserRow)

        Private columnUserID As Global.System.Data.DataColumn

        Private columnCustID As Global.System.Data.DataColumn

        Private columnUserNavn As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnLoginTime As Global.System.Data.DataColumn

        Private columnLastLoginTime As Global.System.Data.DataColumn

        Private columnChaufforID As Global.System.Data.DataColumn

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

        Private columnVognID As Global.System.Data.DataColumn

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

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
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
            Me.columnVognID = MyBase.Columns("VognID")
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
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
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
    Partial Public Class VogneDataTable
        Inherits Global.System.Data.TypedTableBase(Of VogneRow)

        Private columnVognID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnAktiv As Global.System.Data.DataColumn

        Private columnSkrottet As Global.System.Data.DataColumn

        Private columnVognType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vogne"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
            End Get
        End Property

        Public ReadOnly Property SkrottetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkrottet
            End Get
        End Property

        Public ReadOnly Property VognTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VogneRow
            Get
                Return CType(Me.Rows(index),VogneRow)
            End Get
        End Property

        Public Overloads Sub AddVogneRow(ByVal row As VogneRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VogneDataTable = CType(MyBase.Clone,VogneDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VogneDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnSkrottet = MyBase.Columns("Skrottet")
            Me.columnVognType = MyBase.Columns("VognType")
        End Sub

        Private Sub InitClass()
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnSkrottet = New Global.System.Data.DataColumn("Skrottet", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkrottet)
            Me.columnVognType = New Global.System.Data.DataColumn("VognType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVognID}, true))
            Me.columnVognID.AutoIncrement = true
            Me.columnVognID.AutoIncrementSeed = -1
            Me.columnVognID.AutoIncrementStep = -1
            Me.columnVognID.AllowDBNull = false
            Me.columnVognID.ReadOnly = true
            Me.columnVognID.Unique = true
            Me.columnVogn.MaxLength = 50
            Me.columnVognType.AllowDBNull = false
        End Sub

        Public Function NewVogneRow() As VogneRow
            Return CType(Me.NewRow,VogneRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VogneRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VogneRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagtDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnMasterID As Global.System.Data.DataColumn

        Private columnVagtDato As Global.System.Data.DataColumn

        Private columnVognID As Global.System.Data.DataColumn

        Private columnVagtTekst As Global.System.Data.DataColumn

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnAjourDato As Global.System.Data.DataColumn

        Private columnStartTid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vagt"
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

        Public ReadOnly Property VagtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtID
            End Get
        End Property

        Public ReadOnly Property MasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterID
            End Get
        End Property

        Public ReadOnly Property VagtDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtDato
            End Get
        End Property

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public ReadOnly Property VagtTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTekst
            End Get
        End Property

        Public ReadOnly Property ChaufforIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforID
            End Get
        End Property

        Public ReadOnly Property AjourDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAjourDato
            End Get
        End Property

        Public ReadOnly Property StartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTid
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtRow
            Get
                Return CType(Me.Rows(index),VagtRow)
            End Get
        End Property

        Public Overloads Sub AddVagtRow(ByVal row As VagtRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagtDataTable = CType(MyBase.Clone,VagtDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagtDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtID = MyBase.Columns("VagtID")
            Me.columnMasterID = MyBase.Columns("MasterID")
            Me.columnVagtDato = MyBase.Columns("VagtDato")
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnAjourDato = MyBase.Columns("AjourDato")
            Me.columnStartTid = MyBase.Columns("StartTid")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnMasterID = New Global.System.Data.DataColumn("MasterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterID)
            Me.columnVagtDato = New Global.System.Data.DataColumn("VagtDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtDato)
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnAjourDato = New Global.System.Data.DataColumn("AjourDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAjourDato)
            Me.columnStartTid = New Global.System.Data.DataColumn("StartTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AutoIncrement = true
            Me.columnVagtID.AutoIncrementSeed = -1
            Me.columnVagtID.AutoIncrementStep = -1
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.ReadOnly = true
            Me.columnVagtID.Unique = true
            Me.columnVagtTekst.MaxLength = 16
        End Sub

        Public Function NewVagtRow() As VagtRow
            Return CType(Me.NewRow,VagtRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagtPlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtPlanRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnMasterID As Global.System.Data.DataColumn

        Private columnVognID As Global.System.Data.DataColumn

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnVagtDato As Global.System.Data.DataColumn

        Private columnAjourDato As Global.System.Data.DataColumn

        Private columnVagtTekst As Global.System.Data.DataColumn

        Private columnStartTid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VagtPlan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VagtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtID
            End Get
        End Property

        Public ReadOnly Property MasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterID
            End Get
        End Property

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public ReadOnly Property ChaufforIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforID
            End Get
        End Property

        Public ReadOnly Property VagtDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtDato
            End Get
        End Property

        Public ReadOnly Property AjourDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAjourDato
            End Get
        End Property

        Public ReadOnly Property VagtTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTekst
            End Get
        End Property

        Public ReadOnly Property StartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTid
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtPlanRow
            Get
                Return CType(Me.Rows(index),VagtPlanRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagtPlanDataTable = CType(MyBase.Clone,VagtPlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagtPlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtID = MyBase.Columns("VagtID")
            Me.columnMasterID = MyBase.Columns("MasterID")
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnChaufforID = MyBase.Columns("ChaufforID")
            Me.columnVagtDato = MyBase.Columns("VagtDato")
            Me.columnAjourDato = MyBase.Columns("AjourDato")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnStartTid = MyBase.Columns("StartTid")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnMasterID = New Global.System.Data.DataColumn("MasterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterID)
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnVagtDato = New Global.System.Data.DataColumn("VagtDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtDato)
            Me.columnAjourDato = New Global.System.Data.DataColumn("AjourDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAjourDato)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnStartTid = New Global.System.Data.DataColumn("StartTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AutoIncrement = true
            Me.columnVagtID.AutoIncrementSeed = -1
            Me.columnVagtID.AutoIncrementStep = -1
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.ReadOnly = true
            Me.columnVagtID.Unique = true
            Me.columnVagtTekst.MaxLength = 16
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtPlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtPlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class MasterVagtPlanDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterVagtPlanRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnVogntype As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

        Private columnStartTid As Global.System.Data.DataColumn

        Private columnVagtTekst As Global.System.Data.DataColumn

        Private columnVagtDato As Global.System.Data.DataColumn

        Private columnAjourDato As Global.System.Data.DataColumn

        Private columnVognID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MasterVagtPlan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VagtIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtID
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property VogntypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogntype
            End Get
        End Property

        Public ReadOnly Property ChaufforNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforNavn
            End Get
        End Property

        Public ReadOnly Property StartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTid
            End Get
        End Property

        Public ReadOnly Property VagtTekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtTekst
            End Get
        End Property

        Public ReadOnly Property VagtDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagtDato
            End Get
        End Property

        Public ReadOnly Property AjourDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAjourDato
            End Get
        End Property

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterVagtPlanRow
            Get
                Return CType(Me.Rows(index),MasterVagtPlanRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterVagtPlanDataTable = CType(MyBase.Clone,MasterVagtPlanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterVagtPlanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtID = MyBase.Columns("VagtID")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnVogntype = MyBase.Columns("Vogntype")
            Me.columnChaufforNavn = MyBase.Columns("ChaufforNavn")
            Me.columnStartTid = MyBase.Columns("StartTid")
            Me.columnVagtTekst = MyBase.Columns("VagtTekst")
            Me.columnVagtDato = MyBase.Columns("VagtDato")
            Me.columnAjourDato = MyBase.Columns("AjourDato")
            Me.columnVognID = MyBase.Columns("VognID")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnVogntype = New Global.System.Data.DataColumn("Vogntype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogntype)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnStartTid = New Global.System.Data.DataColumn("StartTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTid)
            Me.columnVagtTekst = New Global.System.Data.DataColumn("VagtTekst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtTekst)
            Me.columnVagtDato = New Global.System.Data.DataColumn("VagtDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtDato)
            Me.columnAjourDato = New Global.System.Data.DataColumn("AjourDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAjourDato)
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.Unique = true
            Me.columnVogn.MaxLength = 50
            Me.columnChaufforNavn.MaxLength = 50
            Me.columnVagtTekst.MaxLength = 16
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterVagtPlanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterVagtPlanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VognTyperDataTable
        Inherits Global.System.Data.TypedTableBase(Of VognTyperRow)

        Private columnVognTypeID As Global.System.Data.DataColumn

        Private columnVogntype As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VognTyper"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property VogntypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogntype
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VognTyperRow
            Get
                Return CType(Me.Rows(index),VognTyperRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VognTyperDataTable = CType(MyBase.Clone,VognTyperDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VognTyperDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVognTypeID = MyBase.Columns("VognTypeID")
            Me.columnVogntype = MyBase.Columns("Vogntype")
        End Sub

        Private Sub InitClass()
            Me.columnVognTypeID = New Global.System.Data.DataColumn("VognTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognTypeID)
            Me.columnVogntype = New Global.System.Data.DataColumn("Vogntype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogntype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVognTypeID}, true))
            Me.columnVognTypeID.AllowDBNull = false
            Me.columnVognTypeID.Unique = true
            Me.columnVogntype.MaxLength = 32
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VognTyperRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VognTyperRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class mobilVogneDataTable
        Inherits Global.System.Data.TypedTableBase(Of mobilVogneRow)

        Private columnUserID As Global.System.Data.DataColumn

        Private columnUserNavn As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "mobilVogne"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As mobilVogneRow
            Get
                Return CType(Me.Rows(index),mobilVogneRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As mobilVogneDataTable = CType(MyBase.Clone,mobilVogneDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New mobilVogneDataTable()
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
            Return New mobilVogneRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mobilVogneRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforRow)

        Private columnChaufforID As Global.System.Data.DataColumn

        Private columnChaufforNavn As Global.System.Data.DataColumn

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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforRow
            Get
                Return CType(Me.Rows(index),ChaufforRow)
            End Get
        End Property

        Public Event ChaufforRowChanging As ChaufforRowChangeEventHandler

        Public Event ChaufforRowChanged As ChaufforRowChangeEventHandler

        Public Event ChaufforRowDeleting As ChaufforRowChangeEventHandler

        Public Event ChaufforRowDeleted As ChaufforRowChangeEventHandler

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
        End Sub

        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChaufforID}, true))
            Me.columnChaufforID.AutoIncrement = true
            Me.columnChaufforID.AutoIncrementSeed = -1
            Me.columnChaufforID.AutoIncrementStep = -1
            Me.columnChaufforID.AllowDBNull = false
            Me.columnChaufforID.ReadOnly = true
            Me.columnChaufforID.Unique = true
            Me.columnChaufforNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforRow)
        End Function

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

        Public Sub SetLoginTimeNull()
            Me(Me.tableUser.LoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetLastLoginTimeNull()
            Me(Me.tableUser.LastLoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNavnNull()
            Me(Me.tableUser.NavnColumn) = Global.System.Convert.DBNull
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
    Partial Public Class VogneRow
        Inherits Global.System.Data.DataRow

        Private tableVogne As VogneDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVogne = CType(Me.Table,VogneDataTable)
        End Sub

        Public Property VognID() As Integer
            Get
                Return CType(Me(Me.tableVogne.VognIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVogne.VognIDColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableVogne.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'Vogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVogne.VognColumn) = value
            End Set
        End Property

        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVogne.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktiv' in table 'Vogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVogne.AktivColumn) = value
            End Set
        End Property

        Public Property VognType() As Integer
            Get
                Return CType(Me(Me.tableVogne.VognTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableVogne.VognTypeColumn) = value
            End Set
        End Property

        Public Sub SetSkrottetNull()
            Me(Me.tableVogne.SkrottetColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagtRow
        Inherits Global.System.Data.DataRow

        Private tableVagt As VagtDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagt = CType(Me.Table,VagtDataTable)
        End Sub

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableVagt.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVagt.VagtIDColumn) = value
            End Set
        End Property

        Public Property VagtDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VagtDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtDato' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VagtDatoColumn) = value
            End Set
        End Property

        Public Property VognID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VognIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognID' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VognIDColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VagtTekstColumn) = value
            End Set
        End Property

        Public Property ChaufforID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagt.ChaufforIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforID' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property StartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.StartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTid' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.StartTidColumn) = value
            End Set
        End Property

        Public Sub SetMasterIDNull()
            Me(Me.tableVagt.MasterIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVagtDatoNull()
            Me(Me.tableVagt.VagtDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVagtTekstNull()
            Me(Me.tableVagt.VagtTekstColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChaufforIDNull()
            Me(Me.tableVagt.ChaufforIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAjourDatoNull()
            Me(Me.tableVagt.AjourDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetStartTidNull()
            Me(Me.tableVagt.StartTidColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagtPlanRow
        Inherits Global.System.Data.DataRow

        Private tableVagtPlan As VagtPlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagtPlan = CType(Me.Table,VagtPlanDataTable)
        End Sub

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableVagtPlan.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVagtPlan.VagtIDColumn) = value
            End Set
        End Property

        Public Property VognID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagtPlan.VognIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognID' in table 'VagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtPlan.VognIDColumn) = value
            End Set
        End Property

        Public Property ChaufforID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagtPlan.ChaufforIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforID' in table 'VagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtPlan.ChaufforIDColumn) = value
            End Set
        End Property

        Public Property VagtDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVagtPlan.VagtDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtDato' in table 'VagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtPlan.VagtDatoColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagtPlan.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'VagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtPlan.VagtTekstColumn) = value
            End Set
        End Property

        Public Property StartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagtPlan.StartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTid' in table 'VagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtPlan.StartTidColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MasterVagtPlanRow
        Inherits Global.System.Data.DataRow

        Private tableMasterVagtPlan As MasterVagtPlanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterVagtPlan = CType(Me.Table,MasterVagtPlanDataTable)
        End Sub

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableMasterVagtPlan.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMasterVagtPlan.VagtIDColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.VognColumn) = value
            End Set
        End Property

        Public Property Vogntype() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.VogntypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogntype' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.VogntypeColumn) = value
            End Set
        End Property

        Public Property ChaufforNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.ChaufforNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforNavn' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.ChaufforNavnColumn) = value
            End Set
        End Property

        Public Property StartTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.StartTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTid' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.StartTidColumn) = value
            End Set
        End Property

        Public Property VagtTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.VagtTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtTekst' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.VagtTekstColumn) = value
            End Set
        End Property

        Public Property VagtDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.VagtDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VagtDato' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.VagtDatoColumn) = value
            End Set
        End Property

        Public Property VognID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterVagtPlan.VognIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognID' in table 'MasterVagtPlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterVagtPlan.VognIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VognTyperRow
        Inherits Global.System.Data.DataRow

        Private tableVognTyper As VognTyperDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVognTyper = CType(Me.Table,VognTyperDataTable)
        End Sub

        Public Property Vogntype() As String
            Get
                Try 
                    Return CType(Me(Me.tableVognTyper.VogntypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogntype' in table 'VognTyper' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVognTyper.VogntypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class mobilVogneRow
        Inherits Global.System.Data.DataRow

        Private tablemobilVogne As mobilVogneDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemobilVogne = CType(Me.Table,mobilVogneDataTable)
        End Sub

        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tablemobilVogne.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tablemobilVogne.UserIDColumn) = value
            End Set
        End Property

        Public Property UserNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tablemobilVogne.UserNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserNavn' in table 'mobilVogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemobilVogne.UserNavnColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tablemobilVogne.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'mobilVogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemobilVogne.PasswordColumn) = value
            End Set
        End Property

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
