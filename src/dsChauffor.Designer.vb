Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsChauffor"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsChauffor
    Inherits Global.System.Data.DataSet
    
    Private tableChauffor As ChaufforDataTable
    
    Private tableChaufforIndberet As ChaufforIndberetDataTable
    
    Private tablechPrisType As chPrisTypeDataTable
    
    Private tablechAndetType As chAndetTypeDataTable
    
    Private tableAktuelVagt As AktuelVagtDataTable
    
    Private tableChaufforTure As ChaufforTureDataTable
    
    Private tableStatus As StatusDataTable
    
    Private tableChaufforTurPassagerer As ChaufforTurPassagererDataTable
    
    Private tableVagtvogne As VagtvogneDataTable
    
    Private tableVagtVognTure As VagtVognTureDataTable
    
    Private tablechIndberettedeTure As chIndberettedeTureDataTable
    
    Private tablechPeriodeTure As chPeriodeTureDataTable
    
    Private tableFastPrisRekvirent As FastPrisRekvirentDataTable
    
    Private tableIndbTurePass As IndbTurePassDataTable
    
    Private tableRekvAfregning As RekvAfregningDataTable
    
    Private tableRekvirentDagensSats As RekvirentDagensSatsDataTable
    
    Private tableOverenskomst As OverenskomstDataTable
    
    Private tableAntalVagter As AntalVagterDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Chauffor")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforDataTable(ds.Tables("Chauffor")))
            End If
            If (Not (ds.Tables("ChaufforIndberet")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforIndberetDataTable(ds.Tables("ChaufforIndberet")))
            End If
            If (Not (ds.Tables("chPrisType")) Is Nothing) Then
                MyBase.Tables.Add(New chPrisTypeDataTable(ds.Tables("chPrisType")))
            End If
            If (Not (ds.Tables("chAndetType")) Is Nothing) Then
                MyBase.Tables.Add(New chAndetTypeDataTable(ds.Tables("chAndetType")))
            End If
            If (Not (ds.Tables("AktuelVagt")) Is Nothing) Then
                MyBase.Tables.Add(New AktuelVagtDataTable(ds.Tables("AktuelVagt")))
            End If
            If (Not (ds.Tables("ChaufforTure")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforTureDataTable(ds.Tables("ChaufforTure")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                MyBase.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("ChaufforTurPassagerer")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforTurPassagererDataTable(ds.Tables("ChaufforTurPassagerer")))
            End If
            If (Not (ds.Tables("Vagtvogne")) Is Nothing) Then
                MyBase.Tables.Add(New VagtvogneDataTable(ds.Tables("Vagtvogne")))
            End If
            If (Not (ds.Tables("VagtVognTure")) Is Nothing) Then
                MyBase.Tables.Add(New VagtVognTureDataTable(ds.Tables("VagtVognTure")))
            End If
            If (Not (ds.Tables("chIndberettedeTure")) Is Nothing) Then
                MyBase.Tables.Add(New chIndberettedeTureDataTable(ds.Tables("chIndberettedeTure")))
            End If
            If (Not (ds.Tables("chPeriodeTure")) Is Nothing) Then
                MyBase.Tables.Add(New chPeriodeTureDataTable(ds.Tables("chPeriodeTure")))
            End If
            If (Not (ds.Tables("FastPrisRekvirent")) Is Nothing) Then
                MyBase.Tables.Add(New FastPrisRekvirentDataTable(ds.Tables("FastPrisRekvirent")))
            End If
            If (Not (ds.Tables("IndbTurePass")) Is Nothing) Then
                MyBase.Tables.Add(New IndbTurePassDataTable(ds.Tables("IndbTurePass")))
            End If
            If (Not (ds.Tables("RekvAfregning")) Is Nothing) Then
                MyBase.Tables.Add(New RekvAfregningDataTable(ds.Tables("RekvAfregning")))
            End If
            If (Not (ds.Tables("RekvirentDagensSats")) Is Nothing) Then
                MyBase.Tables.Add(New RekvirentDagensSatsDataTable(ds.Tables("RekvirentDagensSats")))
            End If
            If (Not (ds.Tables("Overenskomst")) Is Nothing) Then
                MyBase.Tables.Add(New OverenskomstDataTable(ds.Tables("Overenskomst")))
            End If
            If (Not (ds.Tables("AntalVagter")) Is Nothing) Then
                MyBase.Tables.Add(New AntalVagterDataTable(ds.Tables("AntalVagter")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chauffor() As ChaufforDataTable
        Get
            Return Me.tableChauffor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChaufforIndberet() As ChaufforIndberetDataTable
        Get
            Return Me.tableChaufforIndberet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chPrisType() As chPrisTypeDataTable
        Get
            Return Me.tablechPrisType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chAndetType() As chAndetTypeDataTable
        Get
            Return Me.tablechAndetType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AktuelVagt() As AktuelVagtDataTable
        Get
            Return Me.tableAktuelVagt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChaufforTure() As ChaufforTureDataTable
        Get
            Return Me.tableChaufforTure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Status() As StatusDataTable
        Get
            Return Me.tableStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChaufforTurPassagerer() As ChaufforTurPassagererDataTable
        Get
            Return Me.tableChaufforTurPassagerer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vagtvogne() As VagtvogneDataTable
        Get
            Return Me.tableVagtvogne
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VagtVognTure() As VagtVognTureDataTable
        Get
            Return Me.tableVagtVognTure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chIndberettedeTure() As chIndberettedeTureDataTable
        Get
            Return Me.tablechIndberettedeTure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chPeriodeTure() As chPeriodeTureDataTable
        Get
            Return Me.tablechPeriodeTure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FastPrisRekvirent() As FastPrisRekvirentDataTable
        Get
            Return Me.tableFastPrisRekvirent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IndbTurePass() As IndbTurePassDataTable
        Get
            Return Me.tableIndbTurePass
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RekvAfregning() As RekvAfregningDataTable
        Get
            Return Me.tableRekvAfregning
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RekvirentDagensSats() As RekvirentDagensSatsDataTable
        Get
            Return Me.tableRekvirentDagensSats
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Overenskomst() As OverenskomstDataTable
        Get
            Return Me.tableOverenskomst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AntalVagter() As AntalVagterDataTable
        Get
            Return Me.tableAntalVagter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsChauffor = CType(MyBase.Clone,dsChauffor)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Chauffor")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforDataTable(ds.Tables("Chauffor")))
            End If
            If (Not (ds.Tables("ChaufforIndberet")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforIndberetDataTable(ds.Tables("ChaufforIndberet")))
            End If
            If (Not (ds.Tables("chPrisType")) Is Nothing) Then
                MyBase.Tables.Add(New chPrisTypeDataTable(ds.Tables("chPrisType")))
            End If
            If (Not (ds.Tables("chAndetType")) Is Nothing) Then
                MyBase.Tables.Add(New chAndetTypeDataTable(ds.Tables("chAndetType")))
            End If
            If (Not (ds.Tables("AktuelVagt")) Is Nothing) Then
                MyBase.Tables.Add(New AktuelVagtDataTable(ds.Tables("AktuelVagt")))
            End If
            If (Not (ds.Tables("ChaufforTure")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforTureDataTable(ds.Tables("ChaufforTure")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                MyBase.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("ChaufforTurPassagerer")) Is Nothing) Then
                MyBase.Tables.Add(New ChaufforTurPassagererDataTable(ds.Tables("ChaufforTurPassagerer")))
            End If
            If (Not (ds.Tables("Vagtvogne")) Is Nothing) Then
                MyBase.Tables.Add(New VagtvogneDataTable(ds.Tables("Vagtvogne")))
            End If
            If (Not (ds.Tables("VagtVognTure")) Is Nothing) Then
                MyBase.Tables.Add(New VagtVognTureDataTable(ds.Tables("VagtVognTure")))
            End If
            If (Not (ds.Tables("chIndberettedeTure")) Is Nothing) Then
                MyBase.Tables.Add(New chIndberettedeTureDataTable(ds.Tables("chIndberettedeTure")))
            End If
            If (Not (ds.Tables("chPeriodeTure")) Is Nothing) Then
                MyBase.Tables.Add(New chPeriodeTureDataTable(ds.Tables("chPeriodeTure")))
            End If
            If (Not (ds.Tables("FastPrisRekvirent")) Is Nothing) Then
                MyBase.Tables.Add(New FastPrisRekvirentDataTable(ds.Tables("FastPrisRekvirent")))
            End If
            If (Not (ds.Tables("IndbTurePass")) Is Nothing) Then
                MyBase.Tables.Add(New IndbTurePassDataTable(ds.Tables("IndbTurePass")))
            End If
            If (Not (ds.Tables("RekvAfregning")) Is Nothing) Then
                MyBase.Tables.Add(New RekvAfregningDataTable(ds.Tables("RekvAfregning")))
            End If
            If (Not (ds.Tables("RekvirentDagensSats")) Is Nothing) Then
                MyBase.Tables.Add(New RekvirentDagensSatsDataTable(ds.Tables("RekvirentDagensSats")))
            End If
            If (Not (ds.Tables("Overenskomst")) Is Nothing) Then
                MyBase.Tables.Add(New OverenskomstDataTable(ds.Tables("Overenskomst")))
            End If
            If (Not (ds.Tables("AntalVagter")) Is Nothing) Then
                MyBase.Tables.Add(New AntalVagterDataTable(ds.Tables("AntalVagter")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableChauffor = CType(MyBase.Tables("Chauffor"),ChaufforDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChauffor) Is Nothing) Then
                Me.tableChauffor.InitVars
            End If
        End If
        Me.tableChaufforIndberet = CType(MyBase.Tables("ChaufforIndberet"),ChaufforIndberetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforIndberet) Is Nothing) Then
                Me.tableChaufforIndberet.InitVars
            End If
        End If
        Me.tablechPrisType = CType(MyBase.Tables("chPrisType"),chPrisTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechPrisType) Is Nothing) Then
                Me.tablechPrisType.InitVars
            End If
        End If
        Me.tablechAndetType = CType(MyBase.Tables("chAndetType"),chAndetTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechAndetType) Is Nothing) Then
                Me.tablechAndetType.InitVars
            End If
        End If
        Me.tableAktuelVagt = CType(MyBase.Tables("AktuelVagt"),AktuelVagtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAktuelVagt) Is Nothing) Then
                Me.tableAktuelVagt.InitVars
            End If
        End If
        Me.tableChaufforTure = CType(MyBase.Tables("ChaufforTure"),ChaufforTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforTure) Is Nothing) Then
                Me.tableChaufforTure.InitVars
            End If
        End If
        Me.tableStatus = CType(MyBase.Tables("Status"),StatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatus) Is Nothing) Then
                Me.tableStatus.InitVars
            End If
        End If
        Me.tableChaufforTurPassagerer = CType(MyBase.Tables("ChaufforTurPassagerer"),ChaufforTurPassagererDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChaufforTurPassagerer) Is Nothing) Then
                Me.tableChaufforTurPassagerer.InitVars
            End If
        End If
        Me.tableVagtvogne = CType(MyBase.Tables("Vagtvogne"),VagtvogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagtvogne) Is Nothing) Then
                Me.tableVagtvogne.InitVars
            End If
        End If
        Me.tableVagtVognTure = CType(MyBase.Tables("VagtVognTure"),VagtVognTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagtVognTure) Is Nothing) Then
                Me.tableVagtVognTure.InitVars
            End If
        End If
        Me.tablechIndberettedeTure = CType(MyBase.Tables("chIndberettedeTure"),chIndberettedeTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechIndberettedeTure) Is Nothing) Then
                Me.tablechIndberettedeTure.InitVars
            End If
        End If
        Me.tablechPeriodeTure = CType(MyBase.Tables("chPeriodeTure"),chPeriodeTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechPeriodeTure) Is Nothing) Then
                Me.tablechPeriodeTure.InitVars
            End If
        End If
        Me.tableFastPrisRekvirent = CType(MyBase.Tables("FastPrisRekvirent"),FastPrisRekvirentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFastPrisRekvirent) Is Nothing) Then
                Me.tableFastPrisRekvirent.InitVars
            End If
        End If
        Me.tableIndbTurePass = CType(MyBase.Tables("IndbTurePass"),IndbTurePassDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndbTurePass) Is Nothing) Then
                Me.tableIndbTurePass.InitVars
            End If
        End If
        Me.tableRekvAfregning = CType(MyBase.Tables("RekvAfregning"),RekvAfregningDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvAfregning) Is Nothing) Then
                Me.tableRekvAfregning.InitVars
            End If
        End If
        Me.tableRekvirentDagensSats = CType(MyBase.Tables("RekvirentDagensSats"),RekvirentDagensSatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirentDagensSats) Is Nothing) Then
                Me.tableRekvirentDagensSats.InitVars
            End If
        End If
        Me.tableOverenskomst = CType(MyBase.Tables("Overenskomst"),OverenskomstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOverenskomst) Is Nothing) Then
                Me.tableOverenskomst.InitVars
            End If
        End If
        Me.tableAntalVagter = CType(MyBase.Tables("AntalVagter"),AntalVagterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntalVagter) Is Nothing) Then
                Me.tableAntalVagter.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsChauffor"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsChauffor.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChauffor = New ChaufforDataTable()
        MyBase.Tables.Add(Me.tableChauffor)
        Me.tableChaufforIndberet = New ChaufforIndberetDataTable()
        MyBase.Tables.Add(Me.tableChaufforIndberet)
        Me.tablechPrisType = New chPrisTypeDataTable()
        MyBase.Tables.Add(Me.tablechPrisType)
        Me.tablechAndetType = New chAndetTypeDataTable()
        MyBase.Tables.Add(Me.tablechAndetType)
        Me.tableAktuelVagt = New AktuelVagtDataTable()
        MyBase.Tables.Add(Me.tableAktuelVagt)
        Me.tableChaufforTure = New ChaufforTureDataTable()
        MyBase.Tables.Add(Me.tableChaufforTure)
        Me.tableStatus = New StatusDataTable()
        MyBase.Tables.Add(Me.tableStatus)
        Me.tableChaufforTurPassagerer = New ChaufforTurPassagererDataTable()
        MyBase.Tables.Add(Me.tableChaufforTurPassagerer)
        Me.tableVagtvogne = New VagtvogneDataTable()
        MyBase.Tables.Add(Me.tableVagtvogne)
        Me.tableVagtVognTure = New VagtVognTureDataTable()
        MyBase.Tables.Add(Me.tableVagtVognTure)
        Me.tablechIndberettedeTure = New chIndberettedeTureDataTable()
        MyBase.Tables.Add(Me.tablechIndberettedeTure)
        Me.tablechPeriodeTure = New chPeriodeTureDataTable()
        MyBase.Tables.Add(Me.tablechPeriodeTure)
        Me.tableFastPrisRekvirent = New FastPrisRekvirentDataTable()
        MyBase.Tables.Add(Me.tableFastPrisRekvirent)
        Me.tableIndbTurePass = New IndbTurePassDataTable()
        MyBase.Tables.Add(Me.tableIndbTurePass)
        Me.tableRekvAfregning = New RekvAfregningDataTable()
        MyBase.Tables.Add(Me.tableRekvAfregning)
        Me.tableRekvirentDagensSats = New RekvirentDagensSatsDataTable()
        MyBase.Tables.Add(Me.tableRekvirentDagensSats)
        Me.tableOverenskomst = New OverenskomstDataTable()
        MyBase.Tables.Add(Me.tableOverenskomst)
        Me.tableAntalVagter = New AntalVagterDataTable()
        MyBase.Tables.Add(Me.tableAntalVagter)
    End Sub
    
End Class

Partial Public Class dsChauffor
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

        Private columnAflonning As Global.System.Data.DataColumn

        Private columnFastTimeSats As Global.System.Data.DataColumn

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

        Public ReadOnly Property AflonningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAflonning
            End Get
        End Property

        Public ReadOnly Property FastTimeSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastTimeSats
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
            Me.columnAflonning = MyBase.Columns("Aflonning")
            Me.columnFastTimeSats = MyBase.Columns("FastTimeSats")
            Me.columnHideOmsatning = MyBase.Columns("HideOmsatning")
        End Sub

        Private Sub InitClass()
            Me.columnChaufforID = New Global.System.Data.DataColumn("ChaufforID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforID)
            Me.columnChaufforNavn = New Global.System.Data.DataColumn("ChaufforNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforNavn)
            Me.columnAflonning = New Global.System.Data.DataColumn("Aflonning", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAflonning)
            Me.columnFastTimeSats = New Global.System.Data.DataColumn("FastTimeSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastTimeSats)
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
    Partial Public Class ChaufforIndberetDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforIndberetRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforIndberet"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforIndberetRow
            Get
                Return CType(Me.Rows(index),ChaufforIndberetRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforIndberetDataTable = CType(MyBase.Clone,ChaufforIndberetDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforIndberetDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforIndberetRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforIndberetRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chPrisTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of chPrisTypeRow)

        Private columnchPrisTypeID As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chPrisType"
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

        Public ReadOnly Property chPrisTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisTypeID
            End Get
        End Property

        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As chPrisTypeRow
            Get
                Return CType(Me.Rows(index),chPrisTypeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chPrisTypeDataTable = CType(MyBase.Clone,chPrisTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chPrisTypeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnchPrisTypeID = MyBase.Columns("chPrisTypeID")
            Me.columnchPrisType = MyBase.Columns("chPrisType")
        End Sub

        Private Sub InitClass()
            Me.columnchPrisTypeID = New Global.System.Data.DataColumn("chPrisTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisTypeID)
            Me.columnchPrisType = New Global.System.Data.DataColumn("chPrisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPrisType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnchPrisTypeID}, true))
            Me.columnchPrisTypeID.AllowDBNull = false
            Me.columnchPrisTypeID.Unique = true
            Me.columnchPrisType.MaxLength = 32
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chPrisTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chPrisTypeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chAndetTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of chAndetTypeRow)

        Private columnchAndetTypeID As Global.System.Data.DataColumn

        Private columnchAndetType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chAndetType"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As chAndetTypeRow
            Get
                Return CType(Me.Rows(index),chAndetTypeRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chAndetTypeDataTable = CType(MyBase.Clone,chAndetTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chAndetTypeDataTable()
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
            Return New chAndetTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chAndetTypeRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AktuelVagtDataTable
        Inherits Global.System.Data.TypedTableBase(Of AktuelVagtRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AktuelVagt"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As AktuelVagtRow
            Get
                Return CType(Me.Rows(index),AktuelVagtRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AktuelVagtDataTable = CType(MyBase.Clone,AktuelVagtDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AktuelVagtDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtID = MyBase.Columns("VagtID")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AutoIncrement = true
            Me.columnVagtID.AutoIncrementSeed = -1
            Me.columnVagtID.AutoIncrementStep = -1
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.ReadOnly = true
            Me.columnVagtID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AktuelVagtRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AktuelVagtRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforTure"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforTureRow
            Get
                Return CType(Me.Rows(index),ChaufforTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforTureDataTable = CType(MyBase.Clone,ChaufforTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class StatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatusRow)

        Private columnStatusID As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Status"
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

        Public ReadOnly Property StatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusID
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As StatusRow
            Get
                Return CType(Me.Rows(index),StatusRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatusDataTable = CType(MyBase.Clone,StatusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub

        Private Sub InitClass()
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStatusID}, true))
            Me.columnStatusID.AllowDBNull = false
            Me.columnStatusID.Unique = true
            Me.columnStatus.MaxLength = 16
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatusRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChaufforTurPassagererDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChaufforTurPassagererRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ChaufforTurPassagerer"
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

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ChaufforTurPassagererRow
            Get
                Return CType(Me.Rows(index),ChaufforTurPassagererRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChaufforTurPassagererDataTable = CType(MyBase.Clone,ChaufforTurPassagererDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChaufforTurPassagererDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKundeNavn.MaxLength = 50
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChaufforTurPassagererRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChaufforTurPassagererRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagtvogneDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtvogneRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnVognID As Global.System.Data.DataColumn

        Private columnVognType As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vagtvogne"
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

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public ReadOnly Property VognTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognType
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtvogneRow
            Get
                Return CType(Me.Rows(index),VagtvogneRow)
            End Get
        End Property

        Public Function FindByVagtID(ByVal VagtID As Integer) As VagtvogneRow
            Return CType(Me.Rows.Find(New Object() {VagtID}),VagtvogneRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagtvogneDataTable = CType(MyBase.Clone,VagtvogneDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagtvogneDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVagtID = MyBase.Columns("VagtID")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnVognType = MyBase.Columns("VognType")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnVognType = New Global.System.Data.DataColumn("VognType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AutoIncrement = true
            Me.columnVagtID.AutoIncrementSeed = -1
            Me.columnVagtID.AutoIncrementStep = -1
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.ReadOnly = true
            Me.columnVagtID.Unique = true
            Me.columnVogn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtvogneRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtvogneRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagtVognTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtVognTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VagtVognTure"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtVognTureRow
            Get
                Return CType(Me.Rows(index),VagtVognTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VagtVognTureDataTable = CType(MyBase.Clone,VagtVognTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VagtVognTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VagtVognTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VagtVognTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chIndberettedeTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of chIndberettedeTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chIndberettedeTure"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As chIndberettedeTureRow
            Get
                Return CType(Me.Rows(index),chIndberettedeTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chIndberettedeTureDataTable = CType(MyBase.Clone,chIndberettedeTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chIndberettedeTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chIndberettedeTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chIndberettedeTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class chPeriodeTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of chPeriodeTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnChauffor As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnVognID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnBeregnetTid As Global.System.Data.DataColumn

        Private columnChaufforSats As Global.System.Data.DataColumn

        Private columnDistance As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnFlex As Global.System.Data.DataColumn

        Private columnRekvirentSats As Global.System.Data.DataColumn

        Private columnKorsel As Global.System.Data.DataColumn

        Private columnSatstype As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "chPeriodeTure"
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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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

        Public ReadOnly Property ChaufforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChauffor
            End Get
        End Property

        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
            End Get
        End Property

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

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property ChaufforSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforSats
            End Get
        End Property

        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property FlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlex
            End Get
        End Property

        Public ReadOnly Property RekvirentSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentSats
            End Get
        End Property

        Public ReadOnly Property KorselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorsel
            End Get
        End Property

        Public ReadOnly Property SatstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatstype
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As chPeriodeTureRow
            Get
                Return CType(Me.Rows(index),chPeriodeTureRow)
            End Get
        End Property

        Public Overloads Sub AddchPeriodeTureRow(ByVal row As chPeriodeTureRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As chPeriodeTureDataTable = CType(MyBase.Clone,chPeriodeTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New chPeriodeTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnChauffor = MyBase.Columns("Chauffor")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnVognID = MyBase.Columns("VognID")
            Me.columnVogn = MyBase.Columns("Vogn")
            Me.columnBeregnetTid = MyBase.Columns("BeregnetTid")
            Me.columnChaufforSats = MyBase.Columns("ChaufforSats")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnFlex = MyBase.Columns("Flex")
            Me.columnRekvirentSats = MyBase.Columns("RekvirentSats")
            Me.columnKorsel = MyBase.Columns("Korsel")
            Me.columnSatstype = MyBase.Columns("Satstype")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnChauffor = New Global.System.Data.DataColumn("Chauffor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChauffor)
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.columnBeregnetTid = New Global.System.Data.DataColumn("BeregnetTid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeregnetTid)
            Me.columnChaufforSats = New Global.System.Data.DataColumn("ChaufforSats", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaufforSats)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnFlex = New Global.System.Data.DataColumn("Flex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlex)
            Me.columnRekvirentSats = New Global.System.Data.DataColumn("RekvirentSats", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentSats)
            Me.columnKorsel = New Global.System.Data.DataColumn("Korsel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorsel)
            Me.columnSatstype = New Global.System.Data.DataColumn("Satstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatstype)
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
            Me.columnVogn.MaxLength = 50
            Me.columnSatstype.MaxLength = 64
        End Sub

        Public Function NewchPeriodeTureRow() As chPeriodeTureRow
            Return CType(Me.NewRow,chPeriodeTureRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New chPeriodeTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(chPeriodeTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FastPrisRekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of FastPrisRekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FastPrisRekvirent"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As FastPrisRekvirentRow
            Get
                Return CType(Me.Rows(index),FastPrisRekvirentRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FastPrisRekvirentDataTable = CType(MyBase.Clone,FastPrisRekvirentDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FastPrisRekvirentDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRekvirentID = MyBase.Columns("RekvirentID")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FastPrisRekvirentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FastPrisRekvirentRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class IndbTurePassDataTable
        Inherits Global.System.Data.TypedTableBase(Of IndbTurePassRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnExpr1 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "IndbTurePass"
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

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As IndbTurePassRow
            Get
                Return CType(Me.Rows(index),IndbTurePassRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IndbTurePassDataTable = CType(MyBase.Clone,IndbTurePassDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IndbTurePassDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnExpr1 = MyBase.Columns("Expr1")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKundeNavn.MaxLength = 50
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IndbTurePassRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IndbTurePassRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvAfregningDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvAfregningRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RekvAfregning"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvAfregningRow
            Get
                Return CType(Me.Rows(index),RekvAfregningRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvAfregningDataTable = CType(MyBase.Clone,RekvAfregningDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvAfregningDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRekvirentID = MyBase.Columns("RekvirentID")
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvAfregningRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvAfregningRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentDagensSatsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentDagensSatsRow)

        Private columnSatsID As Global.System.Data.DataColumn

        Private columnSats As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RekvirentDagensSats"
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

        Public ReadOnly Property SatsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatsID
            End Get
        End Property

        Public ReadOnly Property SatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSats
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentDagensSatsRow
            Get
                Return CType(Me.Rows(index),RekvirentDagensSatsRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RekvirentDagensSatsDataTable = CType(MyBase.Clone,RekvirentDagensSatsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RekvirentDagensSatsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSatsID = MyBase.Columns("SatsID")
            Me.columnSats = MyBase.Columns("Sats")
        End Sub

        Private Sub InitClass()
            Me.columnSatsID = New Global.System.Data.DataColumn("SatsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatsID)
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

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RekvirentDagensSatsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RekvirentDagensSatsRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OverenskomstDataTable
        Inherits Global.System.Data.TypedTableBase(Of OverenskomstRow)

        Private columnOverenskomstID As Global.System.Data.DataColumn

        Private columnProvision As Global.System.Data.DataColumn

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

        Public ReadOnly Property ProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvision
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
            Me.columnProvision = MyBase.Columns("Provision")
        End Sub

        Private Sub InitClass()
            Me.columnOverenskomstID = New Global.System.Data.DataColumn("OverenskomstID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverenskomstID)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AntalVagterDataTable
        Inherits Global.System.Data.TypedTableBase(Of AntalVagterRow)

        Private columnAntal As Global.System.Data.DataColumn

        Private columnTimer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AntalVagter"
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

        Public ReadOnly Property AntalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntal
            End Get
        End Property

        Public ReadOnly Property TimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimer
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AntalVagterRow
            Get
                Return CType(Me.Rows(index),AntalVagterRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AntalVagterDataTable = CType(MyBase.Clone,AntalVagterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AntalVagterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAntal = MyBase.Columns("Antal")
            Me.columnTimer = MyBase.Columns("Timer")
        End Sub

        Private Sub InitClass()
            Me.columnAntal = New Global.System.Data.DataColumn("Antal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntal)
            Me.columnTimer = New Global.System.Data.DataColumn("Timer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimer)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AntalVagterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AntalVagterRow)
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

        Public Function IsFastTimeSatsNull() As Boolean
            Return Me.IsNull(Me.tableChauffor.FastTimeSatsColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforIndberetRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforIndberet As ChaufforIndberetDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforIndberet = CType(Me.Table,ChaufforIndberetDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableChaufforIndberet.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableChaufforIndberet.KoreTurIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chPrisTypeRow
        Inherits Global.System.Data.DataRow

        Private tablechPrisType As chPrisTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechPrisType = CType(Me.Table,chPrisTypeDataTable)
        End Sub

        Public Property chPrisTypeID() As Integer
            Get
                Return CType(Me(Me.tablechPrisType.chPrisTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tablechPrisType.chPrisTypeIDColumn) = value
            End Set
        End Property

        Public Property chPrisType() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPrisType.chPrisTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'chPrisType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPrisType.chPrisTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chAndetTypeRow
        Inherits Global.System.Data.DataRow

        Private tablechAndetType As chAndetTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechAndetType = CType(Me.Table,chAndetTypeDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AktuelVagtRow
        Inherits Global.System.Data.DataRow

        Private tableAktuelVagt As AktuelVagtDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAktuelVagt = CType(Me.Table,AktuelVagtDataTable)
        End Sub

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableAktuelVagt.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAktuelVagt.VagtIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforTureRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforTure As ChaufforTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforTure = CType(Me.Table,ChaufforTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableChaufforTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableChaufforTure.KoreTurIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StatusRow
        Inherits Global.System.Data.DataRow

        Private tableStatus As StatusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatus = CType(Me.Table,StatusDataTable)
        End Sub

        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatus.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatus.StatusColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChaufforTurPassagererRow
        Inherits Global.System.Data.DataRow

        Private tableChaufforTurPassagerer As ChaufforTurPassagererDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChaufforTurPassagerer = CType(Me.Table,ChaufforTurPassagererDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableChaufforTurPassagerer.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTurPassagerer.KoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurIdent' in table 'ChaufforTurPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTurPassagerer.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'ChaufforTurPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.StatusColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTurPassagerer.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'ChaufforTurPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.KundeNavnColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTurPassagerer.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'ChaufforTurPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTurPassagerer.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'ChaufforTurPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableChaufforTurPassagerer.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'ChaufforTurPassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChaufforTurPassagerer.DatoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagtvogneRow
        Inherits Global.System.Data.DataRow

        Private tableVagtvogne As VagtvogneDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagtvogne = CType(Me.Table,VagtvogneDataTable)
        End Sub

        Public Property VagtID() As Integer
            Get
                Return CType(Me(Me.tableVagtvogne.VagtIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVagtvogne.VagtIDColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagtvogne.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'Vagtvogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtvogne.VognColumn) = value
            End Set
        End Property

        Public Property VognID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagtvogne.VognIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognID' in table 'Vagtvogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtvogne.VognIDColumn) = value
            End Set
        End Property

        Public Property VognType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVagtvogne.VognTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognType' in table 'Vagtvogne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagtvogne.VognTypeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VagtVognTureRow
        Inherits Global.System.Data.DataRow

        Private tableVagtVognTure As VagtVognTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVagtVognTure = CType(Me.Table,VagtVognTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableVagtVognTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableVagtVognTure.KoreTurIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chIndberettedeTureRow
        Inherits Global.System.Data.DataRow

        Private tablechIndberettedeTure As chIndberettedeTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechIndberettedeTure = CType(Me.Table,chIndberettedeTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tablechIndberettedeTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tablechIndberettedeTure.KoreTurIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class chPeriodeTureRow
        Inherits Global.System.Data.DataRow

        Private tablechPeriodeTure As chPeriodeTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechPeriodeTure = CType(Me.Table,chPeriodeTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tablechPeriodeTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tablechPeriodeTure.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.DatoColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.ChaufforColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.VagtColumn) = value
            End Set
        End Property

        Public Property VognID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.VognIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognID' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.VognIDColumn) = value
            End Set
        End Property

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.VognColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.ChaufforSatsColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.PrisColumn) = value
            End Set
        End Property

        Public Property Flex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.FlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flex' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.FlexColumn) = value
            End Set
        End Property

        Public Property RekvirentSats() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.RekvirentSatsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentSats' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.RekvirentSatsColumn) = value
            End Set
        End Property

        Public Property Korsel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.KorselColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Korsel' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.KorselColumn) = value
            End Set
        End Property

        Public Property Satstype() As String
            Get
                Try 
                    Return CType(Me(Me.tablechPeriodeTure.SatstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Satstype' in table 'chPeriodeTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechPeriodeTure.SatstypeColumn) = value
            End Set
        End Property

        Public Sub SetDatoNull()
            Me(Me.tablechPeriodeTure.DatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangTidNull()
            Me(Me.tablechPeriodeTure.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstTidNull()
            Me(Me.tablechPeriodeTure.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstStedNull()
            Me(Me.tablechPeriodeTure.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChaufforNull()
            Me(Me.tablechPeriodeTure.ChaufforColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBeregnetTidNull() As Boolean
            Return Me.IsNull(Me.tablechPeriodeTure.BeregnetTidColumn)
        End Function

        Public Sub SetSatstypeNull()
            Me(Me.tablechPeriodeTure.SatstypeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FastPrisRekvirentRow
        Inherits Global.System.Data.DataRow

        Private tableFastPrisRekvirent As FastPrisRekvirentDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFastPrisRekvirent = CType(Me.Table,FastPrisRekvirentDataTable)
        End Sub

        Public Property RekvirentID() As Long
            Get
                Return CType(Me(Me.tableFastPrisRekvirent.RekvirentIDColumn),Long)
            End Get
            Set
                Me(Me.tableFastPrisRekvirent.RekvirentIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IndbTurePassRow
        Inherits Global.System.Data.DataRow

        Private tableIndbTurePass As IndbTurePassDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndbTurePass = CType(Me.Table,IndbTurePassDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableIndbTurePass.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableIndbTurePass.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.KoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurIdent' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.StatusColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.KundeNavnColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.DatoColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndbTurePass.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'IndbTurePass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndbTurePass.AnkomstTidColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvAfregningRow
        Inherits Global.System.Data.DataRow

        Private tableRekvAfregning As RekvAfregningDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvAfregning = CType(Me.Table,RekvAfregningDataTable)
        End Sub

        Public Property RekvirentID() As Long
            Get
                Return CType(Me(Me.tableRekvAfregning.RekvirentIDColumn),Long)
            End Get
            Set
                Me(Me.tableRekvAfregning.RekvirentIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RekvirentDagensSatsRow
        Inherits Global.System.Data.DataRow

        Private tableRekvirentDagensSats As RekvirentDagensSatsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRekvirentDagensSats = CType(Me.Table,RekvirentDagensSatsDataTable)
        End Sub

        Public Property SatsID() As Integer
            Get
                Return CType(Me(Me.tableRekvirentDagensSats.SatsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRekvirentDagensSats.SatsIDColumn) = value
            End Set
        End Property

        Public Property Sats() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRekvirentDagensSats.SatsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sats' in table 'RekvirentDagensSats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRekvirentDagensSats.SatsColumn) = value
            End Set
        End Property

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

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AntalVagterRow
        Inherits Global.System.Data.DataRow

        Private tableAntalVagter As AntalVagterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAntalVagter = CType(Me.Table,AntalVagterDataTable)
        End Sub

        Public Property Antal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAntalVagter.AntalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Antal' in table 'AntalVagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAntalVagter.AntalColumn) = value
            End Set
        End Property

        Public Property Timer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAntalVagter.TimerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timer' in table 'AntalVagter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAntalVagter.TimerColumn) = value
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
