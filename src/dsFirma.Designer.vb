Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFirma"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsFirma
    Inherits Global.System.Data.DataSet

    Private tableFirma As FirmaDataTable

    Private tableUser As UserDataTable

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
    Public ReadOnly Property Firma() As FirmaDataTable
        Get
            Return Me.tableFirma
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsFirma = CType(MyBase.Clone,dsFirma)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFirma = CType(MyBase.Tables("Firma"),FirmaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirma) Is Nothing) Then
                Me.tableFirma.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsFirma"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFirma.xsd"
        Me.EnforceConstraints = true
        Me.tableFirma = New FirmaDataTable()
        MyBase.Tables.Add(Me.tableFirma)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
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
    Partial Public Class FirmaDataTable
        Inherits Global.System.Data.TypedTableBase(Of FirmaRow)

        Private columnFirmaID As Global.System.Data.DataColumn

        Private columnFirmaNavn As Global.System.Data.DataColumn

        Private columnFirmaAdresse1 As Global.System.Data.DataColumn

        Private columnFirmaAdresse2 As Global.System.Data.DataColumn

        Private columnFirmaPostNr As Global.System.Data.DataColumn

        Private columnFirmaTelefon1 As Global.System.Data.DataColumn

        Private columnFirmaTelefon2 As Global.System.Data.DataColumn

        Private columnFirmaFax As Global.System.Data.DataColumn

        Private columnFirmaMail1 As Global.System.Data.DataColumn

        Private columnFirmaMail2 As Global.System.Data.DataColumn

        Private columnFirmaWWW As Global.System.Data.DataColumn

        Private columnFirmaBankNavn As Global.System.Data.DataColumn

        Private columnFirmaBankRegnr As Global.System.Data.DataColumn

        Private columnFirmaBankKontonr As Global.System.Data.DataColumn

        Private columnFirmaGiroKonto As Global.System.Data.DataColumn

        Private columnFirmaSEnr As Global.System.Data.DataColumn

        Private columnFirmaFInummer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Firma"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property FirmaNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FirmaRow
            Get
                Return CType(Me.Rows(index),FirmaRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FirmaDataTable = CType(MyBase.Clone,FirmaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FirmaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFirmaID = MyBase.Columns("FirmaID")
            Me.columnFirmaNavn = MyBase.Columns("FirmaNavn")
            Me.columnFirmaAdresse1 = MyBase.Columns("FirmaAdresse1")
            Me.columnFirmaAdresse2 = MyBase.Columns("FirmaAdresse2")
            Me.columnFirmaPostNr = MyBase.Columns("FirmaPostNr")
            Me.columnFirmaTelefon1 = MyBase.Columns("FirmaTelefon1")
            Me.columnFirmaTelefon2 = MyBase.Columns("FirmaTelefon2")
            Me.columnFirmaFax = MyBase.Columns("FirmaFax")
            Me.columnFirmaMail1 = MyBase.Columns("FirmaMail1")
            Me.columnFirmaMail2 = MyBase.Columns("FirmaMail2")
            Me.columnFirmaWWW = MyBase.Columns("FirmaWWW")
            Me.columnFirmaBankNavn = MyBase.Columns("FirmaBankNavn")
            Me.columnFirmaBankRegnr = MyBase.Columns("FirmaBankRegnr")
            Me.columnFirmaBankKontonr = MyBase.Columns("FirmaBankKontonr")
            Me.columnFirmaGiroKonto = MyBase.Columns("FirmaGiroKonto")
            Me.columnFirmaSEnr = MyBase.Columns("FirmaSEnr")
            Me.columnFirmaFInummer = MyBase.Columns("FirmaFInummer")
        End Sub

        Private Sub InitClass()
            Me.columnFirmaID = New Global.System.Data.DataColumn("FirmaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaID)
            Me.columnFirmaNavn = New Global.System.Data.DataColumn("FirmaNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaNavn)
            Me.columnFirmaAdresse1 = New Global.System.Data.DataColumn("FirmaAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaAdresse1)
            Me.columnFirmaAdresse2 = New Global.System.Data.DataColumn("FirmaAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaAdresse2)
            Me.columnFirmaPostNr = New Global.System.Data.DataColumn("FirmaPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaPostNr)
            Me.columnFirmaTelefon1 = New Global.System.Data.DataColumn("FirmaTelefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaTelefon1)
            Me.columnFirmaTelefon2 = New Global.System.Data.DataColumn("FirmaTelefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaTelefon2)
            Me.columnFirmaFax = New Global.System.Data.DataColumn("FirmaFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaFax)
            Me.columnFirmaMail1 = New Global.System.Data.DataColumn("FirmaMail1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaMail1)
            Me.columnFirmaMail2 = New Global.System.Data.DataColumn("FirmaMail2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaMail2)
            Me.columnFirmaWWW = New Global.System.Data.DataColumn("FirmaWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaWWW)
            Me.columnFirmaBankNavn = New Global.System.Data.DataColumn("FirmaBankNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaBankNavn)
            Me.columnFirmaBankRegnr = New Global.System.Data.DataColumn("FirmaBankRegnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaBankRegnr)
            Me.columnFirmaBankKontonr = New Global.System.Data.DataColumn("FirmaBankKontonr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaBankKontonr)
            Me.columnFirmaGiroKonto = New Global.System.Data.DataColumn("FirmaGiroKonto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaGiroKonto)
            Me.columnFirmaSEnr = New Global.System.Data.DataColumn("FirmaSEnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaSEnr)
            Me.columnFirmaFInummer = New Global.System.Data.DataColumn("FirmaFInummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaFInummer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFirmaID}, true))
            Me.columnFirmaID.AutoIncrement = true
            Me.columnFirmaID.AutoIncrementSeed = -1
            Me.columnFirmaID.AutoIncrementStep = -1
            Me.columnFirmaID.AllowDBNull = false
            Me.columnFirmaID.ReadOnly = true
            Me.columnFirmaID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FirmaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FirmaRow)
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

        Private columnNavn As Global.System.Data.DataColumn

        Private columnTelefon1 As Global.System.Data.DataColumn

        Private columnTelefon2 As Global.System.Data.DataColumn

        Private columnMail As Global.System.Data.DataColumn

        Private columnisChauffor As Global.System.Data.DataColumn

        Private columnProgVersion As Global.System.Data.DataColumn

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

        Public ReadOnly Property isChaufforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisChauffor
            End Get
        End Property

        Public ReadOnly Property ProgVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgVersion
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UserRow
            Get
                Return CType(Me.Rows(index),UserRow)
            End Get
        End Property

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
            Me.columnisChauffor = MyBase.Columns("isChauffor")
            Me.columnProgVersion = MyBase.Columns("ProgVersion")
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
            Me.columnisChauffor = New Global.System.Data.DataColumn("isChauffor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisChauffor)
            Me.columnProgVersion = New Global.System.Data.DataColumn("ProgVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgVersion)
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
            Me.columnisChauffor.ReadOnly = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FirmaRow
        Inherits Global.System.Data.DataRow

        Private tableFirma As FirmaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFirma = CType(Me.Table,FirmaDataTable)
        End Sub

        Public Property FirmaNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaNavn' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaNavnColumn) = value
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

        Public Property isChauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUser.isChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isChauffor' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.isChaufforColumn) = value
            End Set
        End Property

        Public Property ProgVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableUser.ProgVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgVersion' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.ProgVersionColumn) = value
            End Set
        End Property

    End Class

End Class
