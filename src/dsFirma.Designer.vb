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

    Private Function ShouldSerializeFirma() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeUser() As Boolean
        Return false
    End Function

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

    Public Delegate Sub FirmaRowChangeEventHandler(ByVal sender As Object, ByVal e As FirmaRowChangeEvent)

    Public Delegate Sub UserRowChangeEventHandler(ByVal sender As Object, ByVal e As UserRowChangeEvent)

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

        Public ReadOnly Property FirmaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaID
            End Get
        End Property

        Public ReadOnly Property FirmaNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaNavn
            End Get
        End Property

        Public ReadOnly Property FirmaAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaAdresse1
            End Get
        End Property

        Public ReadOnly Property FirmaAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaAdresse2
            End Get
        End Property

        Public ReadOnly Property FirmaPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaPostNr
            End Get
        End Property

        Public ReadOnly Property FirmaTelefon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaTelefon1
            End Get
        End Property

        Public ReadOnly Property FirmaTelefon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaTelefon2
            End Get
        End Property

        Public ReadOnly Property FirmaFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaFax
            End Get
        End Property

        Public ReadOnly Property FirmaMail1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaMail1
            End Get
        End Property

        Public ReadOnly Property FirmaMail2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaMail2
            End Get
        End Property

        Public ReadOnly Property FirmaWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaWWW
            End Get
        End Property

        Public ReadOnly Property FirmaBankNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaBankNavn
            End Get
        End Property

        Public ReadOnly Property FirmaBankRegnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaBankRegnr
            End Get
        End Property

        Public ReadOnly Property FirmaBankKontonrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaBankKontonr
            End Get
        End Property

        Public ReadOnly Property FirmaGiroKontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaGiroKonto
            End Get
        End Property

        Public ReadOnly Property FirmaSEnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaSEnr
            End Get
        End Property

        Public ReadOnly Property FirmaFInummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaFInummer
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FirmaRow
            Get
                Return CType(Me.Rows(index),FirmaRow)
            End Get
        End Property

        Public Event FirmaRowChanging As FirmaRowChangeEventHandler

        Public Event FirmaRowChanged As FirmaRowChangeEventHandler

        Public Event FirmaRowDeleting As FirmaRowChangeEventHandler

        Public Event FirmaRowDeleted As FirmaRowChangeEventHandler

        Public Overloads Sub AddFirmaRow(ByVal row As FirmaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFirmaRow(ByVal FirmaNavn As String, ByVal FirmaAdresse1 As String, ByVal FirmaAdresse2 As String, ByVal FirmaPostNr As String, ByVal FirmaTelefon1 As String, ByVal FirmaTelefon2 As String, ByVal FirmaFax As String, ByVal FirmaMail1 As String, ByVal FirmaMail2 As String, ByVal FirmaWWW As String, ByVal FirmaBankNavn As String, ByVal FirmaBankRegnr As String, ByVal FirmaBankKontonr As String, ByVal FirmaGiroKonto As String, ByVal FirmaSEnr As String, ByVal FirmaFInummer As String) As FirmaRow
            Dim rowFirmaRow As FirmaRow = CType(Me.NewRow,FirmaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FirmaNavn, FirmaAdresse1, FirmaAdresse2, FirmaPostNr, FirmaTelefon1, FirmaTelefon2, FirmaFax, FirmaMail1, FirmaMail2, FirmaWWW, FirmaBankNavn, FirmaBankRegnr, FirmaBankKontonr, FirmaGiroKonto, FirmaSEnr, FirmaFInummer}
            rowFirmaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFirmaRow)
            Return rowFirmaRow
        End Function

        Public Function FindByFirmaID(ByVal FirmaID As Integer) As FirmaRow
            Return CType(Me.Rows.Find(New Object() {FirmaID}),FirmaRow)
        End Function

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

        Public Function NewFirmaRow() As FirmaRow
            Return CType(Me.NewRow,FirmaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FirmaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FirmaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FirmaRowChanged(Me, New FirmaRowChangeEvent(CType(e.Row,FirmaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FirmaRowChanging(Me, New FirmaRowChangeEvent(CType(e.Row,FirmaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FirmaRowDeleted(Me, New FirmaRowChangeEvent(CType(e.Row,FirmaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FirmaRowDeleting(Me, New FirmaRowChangeEvent(CType(e.Row,FirmaRow), e.Action))
        End Sub

        Public Sub RemoveFirmaRow(ByVal row As FirmaRow)
            Me.Rows.Remove(row)
        End Sub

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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UserRow
            Get
                Return CType(Me.Rows(index),UserRow)
            End Get
        End Property

        Public Event UserRowChanging As UserRowChangeEventHandler

        Public Event UserRowChanged As UserRowChangeEventHandler

        Public Event UserRowDeleting As UserRowChangeEventHandler

        Public Event UserRowDeleted As UserRowChangeEventHandler

        Public Overloads Sub AddUserRow(ByVal row As UserRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddUserRow(ByVal CustID As String, ByVal UserNavn As String, ByVal Password As String, ByVal LoginTime As Date, ByVal LastLoginTime As Date, ByVal ChaufforID As Integer, ByVal Navn As String, ByVal Telefon1 As String, ByVal Telefon2 As String, ByVal Mail As String, ByVal isChauffor As Integer, ByVal ProgVersion As String) As UserRow
            Dim rowUserRow As UserRow = CType(Me.NewRow,UserRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustID, UserNavn, Password, LoginTime, LastLoginTime, ChaufforID, Navn, Telefon1, Telefon2, Mail, isChauffor, ProgVersion}
            rowUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserRow)
            Return rowUserRow
        End Function

        Public Function FindByUserID(ByVal UserID As Integer) As UserRow
            Return CType(Me.Rows.Find(New Object() {UserID}),UserRow)
        End Function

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

        Public Function NewUserRow() As UserRow
            Return CType(Me.NewRow,UserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent UserRowChanged(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent UserRowChanging(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent UserRowDeleted(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent UserRowDeleting(Me, New UserRowChangeEvent(CType(e.Row,UserRow), e.Action))
        End Sub

        Public Sub RemoveUserRow(ByVal row As UserRow)
            Me.Rows.Remove(row)
        End Sub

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

        Public Property FirmaID() As Integer
            Get
                Return CType(Me(Me.tableFirma.FirmaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFirma.FirmaIDColumn) = value
            End Set
        End Property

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

        Public Property FirmaAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaAdresse1' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaAdresse1Column) = value
            End Set
        End Property

        Public Property FirmaAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaAdresse2' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaAdresse2Column) = value
            End Set
        End Property

        Public Property FirmaPostNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaPostNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaPostNr' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaPostNrColumn) = value
            End Set
        End Property

        Public Property FirmaTelefon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaTelefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaTelefon1' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaTelefon1Column) = value
            End Set
        End Property

        Public Property FirmaTelefon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaTelefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaTelefon2' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaTelefon2Column) = value
            End Set
        End Property

        Public Property FirmaFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaFax' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaFaxColumn) = value
            End Set
        End Property

        Public Property FirmaMail1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaMail1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaMail1' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaMail1Column) = value
            End Set
        End Property

        Public Property FirmaMail2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaMail2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaMail2' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaMail2Column) = value
            End Set
        End Property

        Public Property FirmaWWW() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaWWWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaWWW' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaWWWColumn) = value
            End Set
        End Property

        Public Property FirmaBankNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaBankNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaBankNavn' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaBankNavnColumn) = value
            End Set
        End Property

        Public Property FirmaBankRegnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaBankRegnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaBankRegnr' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaBankRegnrColumn) = value
            End Set
        End Property

        Public Property FirmaBankKontonr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaBankKontonrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaBankKontonr' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaBankKontonrColumn) = value
            End Set
        End Property

        Public Property FirmaGiroKonto() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaGiroKontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaGiroKonto' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaGiroKontoColumn) = value
            End Set
        End Property

        Public Property FirmaSEnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaSEnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaSEnr' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaSEnrColumn) = value
            End Set
        End Property

        Public Property FirmaFInummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FirmaFInummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaFInummer' in table 'Firma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FirmaFInummerColumn) = value
            End Set
        End Property

        Public Function IsFirmaNavnNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaNavnColumn)
        End Function

        Public Sub SetFirmaNavnNull()
            Me(Me.tableFirma.FirmaNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaAdresse1Column)
        End Function

        Public Sub SetFirmaAdresse1Null()
            Me(Me.tableFirma.FirmaAdresse1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaAdresse2Null() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaAdresse2Column)
        End Function

        Public Sub SetFirmaAdresse2Null()
            Me(Me.tableFirma.FirmaAdresse2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaPostNrNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaPostNrColumn)
        End Function

        Public Sub SetFirmaPostNrNull()
            Me(Me.tableFirma.FirmaPostNrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaTelefon1Null() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaTelefon1Column)
        End Function

        Public Sub SetFirmaTelefon1Null()
            Me(Me.tableFirma.FirmaTelefon1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaTelefon2Null() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaTelefon2Column)
        End Function

        Public Sub SetFirmaTelefon2Null()
            Me(Me.tableFirma.FirmaTelefon2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaFaxNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaFaxColumn)
        End Function

        Public Sub SetFirmaFaxNull()
            Me(Me.tableFirma.FirmaFaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaMail1Null() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaMail1Column)
        End Function

        Public Sub SetFirmaMail1Null()
            Me(Me.tableFirma.FirmaMail1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaMail2Null() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaMail2Column)
        End Function

        Public Sub SetFirmaMail2Null()
            Me(Me.tableFirma.FirmaMail2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaWWWNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaWWWColumn)
        End Function

        Public Sub SetFirmaWWWNull()
            Me(Me.tableFirma.FirmaWWWColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaBankNavnNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaBankNavnColumn)
        End Function

        Public Sub SetFirmaBankNavnNull()
            Me(Me.tableFirma.FirmaBankNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaBankRegnrNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaBankRegnrColumn)
        End Function

        Public Sub SetFirmaBankRegnrNull()
            Me(Me.tableFirma.FirmaBankRegnrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaBankKontonrNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaBankKontonrColumn)
        End Function

        Public Sub SetFirmaBankKontonrNull()
            Me(Me.tableFirma.FirmaBankKontonrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaGiroKontoNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaGiroKontoColumn)
        End Function

        Public Sub SetFirmaGiroKontoNull()
            Me(Me.tableFirma.FirmaGiroKontoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaSEnrNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaSEnrColumn)
        End Function

        Public Sub SetFirmaSEnrNull()
            Me(Me.tableFirma.FirmaSEnrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFirmaFInummerNull() As Boolean
            Return Me.IsNull(Me.tableFirma.FirmaFInummerColumn)
        End Function

        Public Sub SetFirmaFInummerNull()
            Me(Me.tableFirma.FirmaFInummerColumn) = Global.System.Convert.DBNull
        End Sub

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

        Public Property LastLoginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUser.LastLoginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLoginTime' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.LastLoginTimeColumn) = value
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

        Public Property Telefon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUser.Telefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.Telefon1Column) = value
            End Set
        End Property

        Public Property Telefon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUser.Telefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.Telefon2Column) = value
            End Set
        End Property

        Public Property Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableUser.MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail' in table 'User' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.MailColumn) = value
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

        Public Function IsLoginTimeNull() As Boolean
            Return Me.IsNull(Me.tableUser.LoginTimeColumn)
        End Function

        Public Sub SetLoginTimeNull()
            Me(Me.tableUser.LoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastLoginTimeNull() As Boolean
            Return Me.IsNull(Me.tableUser.LastLoginTimeColumn)
        End Function

        Public Sub SetLastLoginTimeNull()
            Me(Me.tableUser.LastLoginTimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChaufforIDNull() As Boolean
            Return Me.IsNull(Me.tableUser.ChaufforIDColumn)
        End Function

        Public Sub SetChaufforIDNull()
            Me(Me.tableUser.ChaufforIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tableUser.NavnColumn)
        End Function

        Public Sub SetNavnNull()
            Me(Me.tableUser.NavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon1Null() As Boolean
            Return Me.IsNull(Me.tableUser.Telefon1Column)
        End Function

        Public Sub SetTelefon1Null()
            Me(Me.tableUser.Telefon1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefon2Null() As Boolean
            Return Me.IsNull(Me.tableUser.Telefon2Column)
        End Function

        Public Sub SetTelefon2Null()
            Me(Me.tableUser.Telefon2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMailNull() As Boolean
            Return Me.IsNull(Me.tableUser.MailColumn)
        End Function

        Public Sub SetMailNull()
            Me(Me.tableUser.MailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsisChaufforNull() As Boolean
            Return Me.IsNull(Me.tableUser.isChaufforColumn)
        End Function

        Public Sub SetisChaufforNull()
            Me(Me.tableUser.isChaufforColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProgVersionNull() As Boolean
            Return Me.IsNull(Me.tableUser.ProgVersionColumn)
        End Function

        Public Sub SetProgVersionNull()
            Me(Me.tableUser.ProgVersionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class FirmaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FirmaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FirmaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FirmaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class UserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UserRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
