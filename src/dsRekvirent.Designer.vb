Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRekvirent"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsRekvirent
    Inherits Global.System.Data.DataSet

    Private tableRekvirent As RekvirentDataTable

    Private tableRekvirentEdit As RekvirentEditDataTable

    Private tableRekvirentPrisInfo As RekvirentPrisInfoDataTable

    Private tableSatsTyper As SatsTyperDataTable

    Private tablePrisKode As PrisKodeDataTable

    Private tablechTimeAfregningTyper As chTimeAfregningTyperDataTable

    Private tablechAfregningGruppe As chAfregningGruppeDataTable

    Private tablechAfregningType As chAfregningTypeDataTable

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
    Public ReadOnly Property Rekvirent() As RekvirentDataTable
        Get
            Return Me.tableRekvirent
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RekvirentEdit() As RekvirentEditDataTable
        Get
            Return Me.tableRekvirentEdit
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SatsTyper() As SatsTyperDataTable
        Get
            Return Me.tableSatsTyper
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrisKode() As PrisKodeDataTable
        Get
            Return Me.tablePrisKode
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chTimeAfregningTyper() As chTimeAfregningTyperDataTable
        Get
            Return Me.tablechTimeAfregningTyper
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
    Public ReadOnly Property chAfregningType() As chAfregningTypeDataTable
        Get
            Return Me.tablechAfregningType
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRekvirent = CType(MyBase.Clone,dsRekvirent)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRekvirent = CType(MyBase.Tables("Rekvirent"),RekvirentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirent) Is Nothing) Then
                Me.tableRekvirent.InitVars
            End If
        End If
        Me.tableRekvirentEdit = CType(MyBase.Tables("RekvirentEdit"),RekvirentEditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirentEdit) Is Nothing) Then
                Me.tableRekvirentEdit.InitVars
            End If
        End If
        Me.tableRekvirentPrisInfo = CType(MyBase.Tables("RekvirentPrisInfo"),RekvirentPrisInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirentPrisInfo) Is Nothing) Then
                Me.tableRekvirentPrisInfo.InitVars
            End If
        End If
        Me.tableSatsTyper = CType(MyBase.Tables("SatsTyper"),SatsTyperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatsTyper) Is Nothing) Then
                Me.tableSatsTyper.InitVars
            End If
        End If
        Me.tablePrisKode = CType(MyBase.Tables("PrisKode"),PrisKodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrisKode) Is Nothing) Then
                Me.tablePrisKode.InitVars
            End If
        End If
        Me.tablechTimeAfregningTyper = CType(MyBase.Tables("chTimeAfregningTyper"),chTimeAfregningTyperDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechTimeAfregningTyper) Is Nothing) Then
                Me.tablechTimeAfregningTyper.InitVars
            End If
        End If
        Me.tablechAfregningGruppe = CType(MyBase.Tables("chAfregningGruppe"),chAfregningGruppeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechAfregningGruppe) Is Nothing) Then
                Me.tablechAfregningGruppe.InitVars
            End If
        End If
        Me.tablechAfregningType = CType(MyBase.Tables("chAfregningType"),chAfregningTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechAfregningType) Is Nothing) Then
                Me.tablechAfregningType.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsRekvirent"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRekvirent.xsd"
        Me.EnforceConstraints = true
        Me.tableRekvirent = New RekvirentDataTable()
        MyBase.Tables.Add(Me.tableRekvirent)
        Me.tableRekvirentEdit = New RekvirentEditDataTable()
        MyBase.Tables.Add(Me.tableRekvirentEdit)
        Me.tableRekvirentPrisInfo = New RekvirentPrisInfoDataTable()
        MyBase.Tables.Add(Me.tableRekvirentPrisInfo)
        Me.tableSatsTyper = New SatsTyperDataTable()
        MyBase.Tables.Add(Me.tableSatsTyper)
        Me.tablePrisKode = New PrisKodeDataTable()
        MyBase.Tables.Add(Me.tablePrisKode)
        Me.tablechTimeAfregningTyper = New chTimeAfregningTyperDataTable()
        MyBase.Tables.Add(Me.tablechTimeAfregningTyper)
        Me.tablechAfregningGruppe = New chAfregningGruppeDataTable()
        MyBase.Tables.Add(Me.tablechAfregningGruppe)
        Me.tablechAfregningType = New chAfregningTypeDataTable()
        MyBase.Tables.Add(Me.tablechAfregningType)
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
    Partial Public Class RekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Private columnRekvirentAdresse1 As Global.System.Data.DataColumn

        Private columnRekvirentAdresse2 As Global.System.Data.DataColumn

        Private columnRekvirentAdresse3 As Global.System.Data.DataColumn

        Private columnRekvirentPostNr As Global.System.Data.DataColumn

        Private columnByNavn As Global.System.Data.DataColumn

        Private columnPrisKodeID As Global.System.Data.DataColumn

        Private columnSagsBehandler As Global.System.Data.DataColumn

        Private columnEANNummer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Rekvirent"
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

        Public ReadOnly Property RekvirentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentID
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse1
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse2
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse3
            End Get
        End Property

        Public ReadOnly Property RekvirentPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentPostNr
            End Get
        End Property

        Public ReadOnly Property ByNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByNavn
            End Get
        End Property

        Public ReadOnly Property PrisKodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKodeID
            End Get
        End Property

        Public ReadOnly Property SagsBehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagsBehandler
            End Get
        End Property

        Public ReadOnly Property EANNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEANNummer
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentRow
            Get
                Return CType(Me.Rows(index),RekvirentRow)
            End Get
        End Property

        Public Function FindByRekvirentID(ByVal RekvirentID As Long) As RekvirentRow
            Return CType(Me.Rows.Find(New Object() {RekvirentID}),RekvirentRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvirentDataTable = CType(MyBase.Clone,RekvirentDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvirentDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRekvirentID = MyBase.Columns("RekvirentID")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnRekvirentAdresse1 = MyBase.Columns("RekvirentAdresse1")
            Me.columnRekvirentAdresse2 = MyBase.Columns("RekvirentAdresse2")
            Me.columnRekvirentAdresse3 = MyBase.Columns("RekvirentAdresse3")
            Me.columnRekvirentPostNr = MyBase.Columns("RekvirentPostNr")
            Me.columnByNavn = MyBase.Columns("ByNavn")
            Me.columnPrisKodeID = MyBase.Columns("PrisKodeID")
            Me.columnSagsBehandler = MyBase.Columns("SagsBehandler")
            Me.columnEANNummer = MyBase.Columns("EANNummer")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnRekvirentAdresse1 = New Global.System.Data.DataColumn("RekvirentAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse1)
            Me.columnRekvirentAdresse2 = New Global.System.Data.DataColumn("RekvirentAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse2)
            Me.columnRekvirentAdresse3 = New Global.System.Data.DataColumn("RekvirentAdresse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse3)
            Me.columnRekvirentPostNr = New Global.System.Data.DataColumn("RekvirentPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentPostNr)
            Me.columnByNavn = New Global.System.Data.DataColumn("ByNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByNavn)
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnSagsBehandler = New Global.System.Data.DataColumn("SagsBehandler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagsBehandler)
            Me.columnEANNummer = New Global.System.Data.DataColumn("EANNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEANNummer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
            Me.columnRekvirentNavn.MaxLength = 50
            Me.columnRekvirentAdresse1.MaxLength = 50
            Me.columnRekvirentAdresse2.MaxLength = 50
            Me.columnRekvirentAdresse3.MaxLength = 50
            Me.columnRekvirentPostNr.MaxLength = 4
            Me.columnByNavn.MaxLength = 50
            Me.columnSagsBehandler.MaxLength = 50
            Me.columnEANNummer.MaxLength = 13
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvirentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvirentRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentEditDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentEditRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

        Private columnRekvirentAdresse1 As Global.System.Data.DataColumn

        Private columnRekvirentAdresse2 As Global.System.Data.DataColumn

        Private columnRekvirentAdresse3 As Global.System.Data.DataColumn

        Private columnRekvirentPostNr As Global.System.Data.DataColumn

        Private columnRekvirentTelefon1 As Global.System.Data.DataColumn

        Private columnRekvirentTelefon2 As Global.System.Data.DataColumn

        Private columnRekvirentMail As Global.System.Data.DataColumn

        Private columnEANNummer As Global.System.Data.DataColumn

        Private columnSagsBehandler As Global.System.Data.DataColumn

        Private columnSamkorselKode As Global.System.Data.DataColumn

        Private columnPriskode As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Private columnBilagSortering As Global.System.Data.DataColumn

        Private columnAktiv As Global.System.Data.DataColumn

        Private columnFakturaBilag As Global.System.Data.DataColumn

        Private columnFeriePlan As Global.System.Data.DataColumn

        Private columnchAfregningType As Global.System.Data.DataColumn

        Private columnchKorselAfregningNiveau As Global.System.Data.DataColumn

        Private columnchTimeAfregningType As Global.System.Data.DataColumn

        Private columnAfregningLaast As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RekvirentEdit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property RekvirentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentID
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse1
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse2
            End Get
        End Property

        Public ReadOnly Property RekvirentAdresse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentAdresse3
            End Get
        End Property

        Public ReadOnly Property RekvirentPostNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentPostNr
            End Get
        End Property

        Public ReadOnly Property EANNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEANNummer
            End Get
        End Property

        Public ReadOnly Property SagsBehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagsBehandler
            End Get
        End Property

        Public ReadOnly Property SamkorselKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamkorselKode
            End Get
        End Property

        Public ReadOnly Property PriskodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriskode
            End Get
        End Property

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public ReadOnly Property BilagSorteringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagSortering
            End Get
        End Property

        Public ReadOnly Property AktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktiv
            End Get
        End Property

        Public ReadOnly Property FakturaBilagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaBilag
            End Get
        End Property

        Public ReadOnly Property FeriePlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeriePlan
            End Get
        End Property

        Public ReadOnly Property chAfregningTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAfregningType
            End Get
        End Property

        Public ReadOnly Property chKorselAfregningNiveauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchKorselAfregningNiveau
            End Get
        End Property

        Public ReadOnly Property chTimeAfregningTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchTimeAfregningType
            End Get
        End Property

        Public ReadOnly Property AfregningLaastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfregningLaast
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentEditRow
            Get
                Return CType(Me.Rows(index),RekvirentEditRow)
            End Get
        End Property

        Public Overloads Sub AddRekvirentEditRow(ByVal row As RekvirentEditRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvirentEditDataTable = CType(MyBase.Clone,RekvirentEditDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvirentEditDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRekvirentID = MyBase.Columns("RekvirentID")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnRekvirentAdresse1 = MyBase.Columns("RekvirentAdresse1")
            Me.columnRekvirentAdresse2 = MyBase.Columns("RekvirentAdresse2")
            Me.columnRekvirentAdresse3 = MyBase.Columns("RekvirentAdresse3")
            Me.columnRekvirentPostNr = MyBase.Columns("RekvirentPostNr")
            Me.columnRekvirentTelefon1 = MyBase.Columns("RekvirentTelefon1")
            Me.columnRekvirentTelefon2 = MyBase.Columns("RekvirentTelefon2")
            Me.columnRekvirentMail = MyBase.Columns("RekvirentMail")
            Me.columnEANNummer = MyBase.Columns("EANNummer")
            Me.columnSagsBehandler = MyBase.Columns("SagsBehandler")
            Me.columnSamkorselKode = MyBase.Columns("SamkorselKode")
            Me.columnPriskode = MyBase.Columns("Priskode")
            Me.columnSatsType = MyBase.Columns("SatsType")
            Me.columnBilagSortering = MyBase.Columns("BilagSortering")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnFakturaBilag = MyBase.Columns("FakturaBilag")
            Me.columnFeriePlan = MyBase.Columns("FeriePlan")
            Me.columnchAfregningType = MyBase.Columns("chAfregningType")
            Me.columnchKorselAfregningNiveau = MyBase.Columns("chKorselAfregningNiveau")
            Me.columnchTimeAfregningType = MyBase.Columns("chTimeAfregningType")
            Me.columnAfregningLaast = MyBase.Columns("AfregningLaast")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnRekvirentAdresse1 = New Global.System.Data.DataColumn("RekvirentAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse1)
            Me.columnRekvirentAdresse2 = New Global.System.Data.DataColumn("RekvirentAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse2)
            Me.columnRekvirentAdresse3 = New Global.System.Data.DataColumn("RekvirentAdresse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentAdresse3)
            Me.columnRekvirentPostNr = New Global.System.Data.DataColumn("RekvirentPostNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentPostNr)
            Me.columnRekvirentTelefon1 = New Global.System.Data.DataColumn("RekvirentTelefon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentTelefon1)
            Me.columnRekvirentTelefon2 = New Global.System.Data.DataColumn("RekvirentTelefon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentTelefon2)
            Me.columnRekvirentMail = New Global.System.Data.DataColumn("RekvirentMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentMail)
            Me.columnEANNummer = New Global.System.Data.DataColumn("EANNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEANNummer)
            Me.columnSagsBehandler = New Global.System.Data.DataColumn("SagsBehandler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagsBehandler)
            Me.columnSamkorselKode = New Global.System.Data.DataColumn("SamkorselKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamkorselKode)
            Me.columnPriskode = New Global.System.Data.DataColumn("Priskode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriskode)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
            Me.columnBilagSortering = New Global.System.Data.DataColumn("BilagSortering", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagSortering)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnFakturaBilag = New Global.System.Data.DataColumn("FakturaBilag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturaBilag)
            Me.columnFeriePlan = New Global.System.Data.DataColumn("FeriePlan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeriePlan)
            Me.columnchAfregningType = New Global.System.Data.DataColumn("chAfregningType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningType)
            Me.columnchKorselAfregningNiveau = New Global.System.Data.DataColumn("chKorselAfregningNiveau", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchKorselAfregningNiveau)
            Me.columnchTimeAfregningType = New Global.System.Data.DataColumn("chTimeAfregningType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchTimeAfregningType)
            Me.columnAfregningLaast = New Global.System.Data.DataColumn("AfregningLaast", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfregningLaast)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AutoIncrement = true
            Me.columnRekvirentID.AutoIncrementSeed = -1
            Me.columnRekvirentID.AutoIncrementStep = -1
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.ReadOnly = true
            Me.columnRekvirentID.Unique = true
            Me.columnRekvirentNavn.MaxLength = 50
            Me.columnRekvirentAdresse1.MaxLength = 50
            Me.columnRekvirentAdresse2.MaxLength = 50
            Me.columnRekvirentAdresse3.MaxLength = 50
            Me.columnRekvirentPostNr.MaxLength = 4
            Me.columnRekvirentTelefon1.MaxLength = 20
            Me.columnRekvirentTelefon2.MaxLength = 20
            Me.columnRekvirentMail.MaxLength = 100
            Me.columnEANNummer.MaxLength = 13
            Me.columnSagsBehandler.MaxLength = 50
            Me.columnSamkorselKode.MaxLength = 3
        End Sub

        Public Function NewRekvirentEditRow() As RekvirentEditRow
            Return CType(Me.NewRow,RekvirentEditRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvirentEditRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvirentEditRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentPrisInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentPrisInfoRow)

        Private columnPriskode As Global.System.Data.DataColumn

        Private columnSatsType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RekvirentPrisInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PriskodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriskode
            End Get
        End Property

        Public ReadOnly Property SatsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentPrisInfoRow
            Get
                Return CType(Me.Rows(index),RekvirentPrisInfoRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvirentPrisInfoDataTable = CType(MyBase.Clone,RekvirentPrisInfoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvirentPrisInfoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPriskode = MyBase.Columns("Priskode")
            Me.columnSatsType = MyBase.Columns("SatsType")
        End Sub

        Private Sub InitClass()
            Me.columnPriskode = New Global.System.Data.DataColumn("Priskode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriskode)
            Me.columnSatsType = New Global.System.Data.DataColumn("SatsType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsType)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvirentPrisInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvirentPrisInfoRow)
        End Function

    End Class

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
            Me.columnSatsTypeID.AllowDBNull = false
            Me.columnSatsTypeID.Unique = true
            Me.columnSatstype.MaxLength = 64
            Me.columnSatsTypeGruppe.MaxLength = 1
        End Sub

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
    Partial Public Class PrisKodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrisKodeRow)

        Private columnPrisKodeID As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PrisKode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property PrisKodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKodeID
            End Get
        End Property

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PrisKodeRow
            Get
                Return CType(Me.Rows(index),PrisKodeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrisKodeDataTable = CType(MyBase.Clone,PrisKodeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrisKodeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPrisKodeID = MyBase.Columns("PrisKodeID")
            Me.columnPrisKode = MyBase.Columns("PrisKode")
        End Sub

        Private Sub InitClass()
            Me.columnPrisKodeID = New Global.System.Data.DataColumn("PrisKodeID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKodeID)
            Me.columnPrisKode = New Global.System.Data.DataColumn("PrisKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisKode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrisKodeID}, true))
            Me.columnPrisKodeID.AllowDBNull = false
            Me.columnPrisKodeID.Unique = true
            Me.columnPrisKode.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrisKodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrisKodeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chTimeAfregningTyperDataTable
        Inherits Global.System.Data.TypedTableBase(Of chTimeAfregningTyperRow)

        Private columnchAndetTypeID As Global.System.Data.DataColumn

        Private columnchAndetType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chTimeAfregningTyper"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As chTimeAfregningTyperRow
            Get
                Return CType(Me.Rows(index),chTimeAfregningTyperRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chTimeAfregningTyperDataTable = CType(MyBase.Clone,chTimeAfregningTyperDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chTimeAfregningTyperDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchAndetTypeID = MyBase.Columns("chAndetTypeID")
            Me.columnchAndetType = MyBase.Columns("chAndetType")
        End Sub

        Private Sub InitClass()
            Me.columnchAndetTypeID = New Global.System.Data.DataColumn("chAndetTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAndetTypeID)
            Me.columnchAndetType = New Global.System.Data.DataColumn("chAndetType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAndetType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchAndetTypeID}, true))
            Me.columnchAndetTypeID.AllowDBNull = false
            Me.columnchAndetTypeID.Unique = true
            Me.columnchAndetType.MaxLength = 32
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chTimeAfregningTyperRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chTimeAfregningTyperRow)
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
    Partial Public Class chAfregningTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of chAfregningTypeRow)

        Private columnchAfregningTypeID As Global.System.Data.DataColumn

        Private columnchAfregningType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chAfregningType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property chAfregningTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAfregningTypeID
            End Get
        End Property

        Public ReadOnly Property chAfregningTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAfregningType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As chAfregningTypeRow
            Get
                Return CType(Me.Rows(index),chAfregningTypeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chAfregningTypeDataTable = CType(MyBase.Clone,chAfregningTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chAfregningTypeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchAfregningTypeID = MyBase.Columns("chAfregningTypeID")
            Me.columnchAfregningType = MyBase.Columns("chAfregningType")
        End Sub

        Private Sub InitClass()
            Me.columnchAfregningTypeID = New Global.System.Data.DataColumn("chAfregningTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningTypeID)
            Me.columnchAfregningType = New Global.System.Data.DataColumn("chAfregningType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchAfregningType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchAfregningTypeID}, true))
            Me.columnchAfregningTypeID.AllowDBNull = false
            Me.columnchAfregningTypeID.Unique = true
            Me.columnchAfregningType.MaxLength = 32
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chAfregningTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chAfregningTypeRow)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvirentRow
        Inherits Global.System.Data.DataRow

        Private tableRekvirent As RekvirentDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvirent = CType(Me.Table,RekvirentDataTable)
        End Sub

        Public Property RekvirentID() As Long
            Get
                Return CType(Me(Me.tableRekvirent.RekvirentIDColumn),Long)
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentIDColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property RekvirentAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.RekvirentAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse1' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentAdresse1Column) = value
            End Set
        End Property

        Public Property RekvirentAdresse2() As String
            Get
                If Me.IsNull(Me.tableRekvirent.RekvirentAdresse2Column) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRekvirent.RekvirentAdresse2Column),String)
                End If
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentAdresse2Column) = value
            End Set
        End Property

        Public Property RekvirentAdresse3() As String
            Get
                If Me.IsNull(Me.tableRekvirent.RekvirentAdresse3Column) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRekvirent.RekvirentAdresse3Column),String)
                End If
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentAdresse3Column) = value
            End Set
        End Property

        Public Property RekvirentPostNr() As String
            Get
                If Me.IsNull(Me.tableRekvirent.RekvirentPostNrColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRekvirent.RekvirentPostNrColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRekvirent.RekvirentPostNrColumn) = value
            End Set
        End Property

        Public Property ByNavn() As String
            Get
                If Me.IsNull(Me.tableRekvirent.ByNavnColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRekvirent.ByNavnColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRekvirent.ByNavnColumn) = value
            End Set
        End Property

        Public Property PrisKodeID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRekvirent.PrisKodeIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKodeID' in table 'Rekvirent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirent.PrisKodeIDColumn) = value
            End Set
        End Property

        Public Property SagsBehandler() As String
            Get
                If Me.IsNull(Me.tableRekvirent.SagsBehandlerColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRekvirent.SagsBehandlerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRekvirent.SagsBehandlerColumn) = value
            End Set
        End Property

        Public Property EANNummer() As String
            Get
                If Me.IsNull(Me.tableRekvirent.EANNummerColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRekvirent.EANNummerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRekvirent.EANNummerColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvirentEditRow
        Inherits Global.System.Data.DataRow

        Private tableRekvirentEdit As RekvirentEditDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvirentEdit = CType(Me.Table,RekvirentEditDataTable)
        End Sub

        Public Property RekvirentID() As Long
            Get
                Return CType(Me(Me.tableRekvirentEdit.RekvirentIDColumn),Long)
            End Get
            Set
                Me(Me.tableRekvirentEdit.RekvirentIDColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property RekvirentAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.RekvirentAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse1' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.RekvirentAdresse1Column) = value
            End Set
        End Property

        Public Property RekvirentAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.RekvirentAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse2' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.RekvirentAdresse2Column) = value
            End Set
        End Property

        Public Property RekvirentAdresse3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.RekvirentAdresse3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentAdresse3' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.RekvirentAdresse3Column) = value
            End Set
        End Property

        Public Property RekvirentPostNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.RekvirentPostNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentPostNr' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.RekvirentPostNrColumn) = value
            End Set
        End Property

        Public Property EANNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.EANNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EANNummer' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.EANNummerColumn) = value
            End Set
        End Property

        Public Property SagsBehandler() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.SagsBehandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SagsBehandler' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.SagsBehandlerColumn) = value
            End Set
        End Property

        Public Property SamkorselKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.SamkorselKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamkorselKode' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.SamkorselKodeColumn) = value
            End Set
        End Property

        Public Property Priskode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.PriskodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priskode' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.PriskodeColumn) = value
            End Set
        End Property

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.SatsTypeColumn) = value
            End Set
        End Property

        Public Property BilagSortering() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.BilagSorteringColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagSortering' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.BilagSorteringColumn) = value
            End Set
        End Property

        Public Property Aktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.AktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktiv' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.AktivColumn) = value
            End Set
        End Property

        Public Property FakturaBilag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.FakturaBilagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaBilag' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.FakturaBilagColumn) = value
            End Set
        End Property

        Public Property FeriePlan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.FeriePlanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeriePlan' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.FeriePlanColumn) = value
            End Set
        End Property

        Public Property chAfregningType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.chAfregningTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAfregningType' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.chAfregningTypeColumn) = value
            End Set
        End Property

        Public Property chKorselAfregningNiveau() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.chKorselAfregningNiveauColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chKorselAfregningNiveau' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.chKorselAfregningNiveauColumn) = value
            End Set
        End Property

        Public Property chTimeAfregningType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.chTimeAfregningTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chTimeAfregningType' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.chTimeAfregningTypeColumn) = value
            End Set
        End Property

        Public Property AfregningLaast() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentEdit.AfregningLaastColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfregningLaast' in table 'RekvirentEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentEdit.AfregningLaastColumn) = value
            End Set
        End Property

        Public Function IsRekvirentNavnNull() As Boolean
            Return Me.IsNull(Me.tableRekvirentEdit.RekvirentNavnColumn)
        End Function

        Public Function IsRekvirentAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableRekvirentEdit.RekvirentAdresse1Column)
        End Function

        Public Function IsSatsTypeNull() As Boolean
            Return Me.IsNull(Me.tableRekvirentEdit.SatsTypeColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvirentPrisInfoRow
        Inherits Global.System.Data.DataRow

        Private tableRekvirentPrisInfo As RekvirentPrisInfoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvirentPrisInfo = CType(Me.Table,RekvirentPrisInfoDataTable)
        End Sub

        Public Property Priskode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentPrisInfo.PriskodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priskode' in table 'RekvirentPrisInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentPrisInfo.PriskodeColumn) = value
            End Set
        End Property

        Public Property SatsType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentPrisInfo.SatsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SatsType' in table 'RekvirentPrisInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentPrisInfo.SatsTypeColumn) = value
            End Set
        End Property

        Public Function IsPriskodeNull() As Boolean
            Return Me.IsNull(Me.tableRekvirentPrisInfo.PriskodeColumn)
        End Function

        Public Function IsSatsTypeNull() As Boolean
            Return Me.IsNull(Me.tableRekvirentPrisInfo.SatsTypeColumn)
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

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PrisKodeRow
        Inherits Global.System.Data.DataRow

        Private tablePrisKode As PrisKodeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrisKode = CType(Me.Table,PrisKodeDataTable)
        End Sub

        Public Property PrisKodeID() As Short
            Get
                Return CType(Me(Me.tablePrisKode.PrisKodeIDColumn),Short)
            End Get
            Set
                Me(Me.tablePrisKode.PrisKodeIDColumn) = value
            End Set
        End Property

        Public Property PrisKode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrisKode.PrisKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'PrisKode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrisKode.PrisKodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chTimeAfregningTyperRow
        Inherits Global.System.Data.DataRow

        Private tablechTimeAfregningTyper As chTimeAfregningTyperDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechTimeAfregningTyper = CType(Me.Table,chTimeAfregningTyperDataTable)
        End Sub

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
    Partial Public Class chAfregningTypeRow
        Inherits Global.System.Data.DataRow

        Private tablechAfregningType As chAfregningTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechAfregningType = CType(Me.Table,chAfregningTypeDataTable)
        End Sub

        Public Property chAfregningTypeID() As Integer
            Get
                Return CType(Me(Me.tablechAfregningType.chAfregningTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tablechAfregningType.chAfregningTypeIDColumn) = value
            End Set
        End Property

        Public Property chAfregningType() As String
            Get
                Try 
                    Return CType(Me(Me.tablechAfregningType.chAfregningTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAfregningType' in table 'chAfregningType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechAfregningType.chAfregningTypeColumn) = value
            End Set
        End Property

    End Class

End Class
