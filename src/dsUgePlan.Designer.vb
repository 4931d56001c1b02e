'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsUgePlan"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsUgePlan
    Inherits Global.System.Data.DataSet
    
    Private tableKorePlan As KorePlanDataTable
    
    Private tableKorePlanPassager As KorePlanPassagerDataTable
    
    Private tableviewKoreplanPassager As viewKoreplanPassagerDataTable
    
    Private tableviewKoreplan As viewKoreplanDataTable
    
    Private tableUgedag As UgedagDataTable
    
    Private tableVagt As VagtDataTable
    
    Private tableKunder As KunderDataTable
    
    Private tableRekvirent As RekvirentDataTable
    
    Private tableKorePlanPassagerEdit As KorePlanPassagerEditDataTable
    
    Private tableLaastePassagerer As LaastePassagererDataTable
    
    Private tableKlargjorteTure As KlargjorteTureDataTable
    
    Private tableKlargjortePassager As KlargjortePassagerDataTable
    
    Private tableTreeAabneVogne As TreeAabneVogneDataTable
    
    Private tableTreeAabneTure As TreeAabneTureDataTable
    
    Private tableTreeXpandedNodes As TreeXpandedNodesDataTable
    
    Private tableTureTilGenberegn As TureTilGenberegnDataTable
    
    Private tabletmpTure As tmpTureDataTable
    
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
            If (Not (ds.Tables("KorePlan")) Is Nothing) Then
                MyBase.Tables.Add(New KorePlanDataTable(ds.Tables("KorePlan")))
            End If
            If (Not (ds.Tables("KorePlanPassager")) Is Nothing) Then
                MyBase.Tables.Add(New KorePlanPassagerDataTable(ds.Tables("KorePlanPassager")))
            End If
            If (Not (ds.Tables("viewKoreplanPassager")) Is Nothing) Then
                MyBase.Tables.Add(New viewKoreplanPassagerDataTable(ds.Tables("viewKoreplanPassager")))
            End If
            If (Not (ds.Tables("viewKoreplan")) Is Nothing) Then
                MyBase.Tables.Add(New viewKoreplanDataTable(ds.Tables("viewKoreplan")))
            End If
            If (Not (ds.Tables("Ugedag")) Is Nothing) Then
                MyBase.Tables.Add(New UgedagDataTable(ds.Tables("Ugedag")))
            End If
            If (Not (ds.Tables("Vagt")) Is Nothing) Then
                MyBase.Tables.Add(New VagtDataTable(ds.Tables("Vagt")))
            End If
            If (Not (ds.Tables("Kunder")) Is Nothing) Then
                MyBase.Tables.Add(New KunderDataTable(ds.Tables("Kunder")))
            End If
            If (Not (ds.Tables("Rekvirent")) Is Nothing) Then
                MyBase.Tables.Add(New RekvirentDataTable(ds.Tables("Rekvirent")))
            End If
            If (Not (ds.Tables("KorePlanPassagerEdit")) Is Nothing) Then
                MyBase.Tables.Add(New KorePlanPassagerEditDataTable(ds.Tables("KorePlanPassagerEdit")))
            End If
            If (Not (ds.Tables("LaastePassagerer")) Is Nothing) Then
                MyBase.Tables.Add(New LaastePassagererDataTable(ds.Tables("LaastePassagerer")))
            End If
            If (Not (ds.Tables("KlargjorteTure")) Is Nothing) Then
                MyBase.Tables.Add(New KlargjorteTureDataTable(ds.Tables("KlargjorteTure")))
            End If
            If (Not (ds.Tables("KlargjortePassager")) Is Nothing) Then
                MyBase.Tables.Add(New KlargjortePassagerDataTable(ds.Tables("KlargjortePassager")))
            End If
            If (Not (ds.Tables("TreeAabneVogne")) Is Nothing) Then
                MyBase.Tables.Add(New TreeAabneVogneDataTable(ds.Tables("TreeAabneVogne")))
            End If
            If (Not (ds.Tables("TreeAabneTure")) Is Nothing) Then
                MyBase.Tables.Add(New TreeAabneTureDataTable(ds.Tables("TreeAabneTure")))
            End If
            If (Not (ds.Tables("TreeXpandedNodes")) Is Nothing) Then
                MyBase.Tables.Add(New TreeXpandedNodesDataTable(ds.Tables("TreeXpandedNodes")))
            End If
            If (Not (ds.Tables("TureTilGenberegn")) Is Nothing) Then
                MyBase.Tables.Add(New TureTilGenberegnDataTable(ds.Tables("TureTilGenberegn")))
            End If
            If (Not (ds.Tables("tmpTure")) Is Nothing) Then
                MyBase.Tables.Add(New tmpTureDataTable(ds.Tables("tmpTure")))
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
    Public ReadOnly Property KorePlan() As KorePlanDataTable
        Get
            Return Me.tableKorePlan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KorePlanPassager() As KorePlanPassagerDataTable
        Get
            Return Me.tableKorePlanPassager
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewKoreplanPassager() As viewKoreplanPassagerDataTable
        Get
            Return Me.tableviewKoreplanPassager
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewKoreplan() As viewKoreplanDataTable
        Get
            Return Me.tableviewKoreplan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ugedag() As UgedagDataTable
        Get
            Return Me.tableUgedag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vagt() As VagtDataTable
        Get
            Return Me.tableVagt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kunder() As KunderDataTable
        Get
            Return Me.tableKunder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rekvirent() As RekvirentDataTable
        Get
            Return Me.tableRekvirent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KorePlanPassagerEdit() As KorePlanPassagerEditDataTable
        Get
            Return Me.tableKorePlanPassagerEdit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LaastePassagerer() As LaastePassagererDataTable
        Get
            Return Me.tableLaastePassagerer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KlargjorteTure() As KlargjorteTureDataTable
        Get
            Return Me.tableKlargjorteTure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KlargjortePassager() As KlargjortePassagerDataTable
        Get
            Return Me.tableKlargjortePassager
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeAabneVogne() As TreeAabneVogneDataTable
        Get
            Return Me.tableTreeAabneVogne
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeAabneTure() As TreeAabneTureDataTable
        Get
            Return Me.tableTreeAabneTure
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TreeXpandedNodes() As TreeXpandedNodesDataTable
        Get
            Return Me.tableTreeXpandedNodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TureTilGenberegn() As TureTilGenberegnDataTable
        Get
            Return Me.tableTureTilGenberegn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpTure() As tmpTureDataTable
        Get
            Return Me.tabletmpTure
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
        Dim cln As dsUgePlan = CType(MyBase.Clone,dsUgePlan)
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
            If (Not (ds.Tables("KorePlan")) Is Nothing) Then
                MyBase.Tables.Add(New KorePlanDataTable(ds.Tables("KorePlan")))
            End If
            If (Not (ds.Tables("KorePlanPassager")) Is Nothing) Then
                MyBase.Tables.Add(New KorePlanPassagerDataTable(ds.Tables("KorePlanPassager")))
            End If
            If (Not (ds.Tables("viewKoreplanPassager")) Is Nothing) Then
                MyBase.Tables.Add(New viewKoreplanPassagerDataTable(ds.Tables("viewKoreplanPassager")))
            End If
            If (Not (ds.Tables("viewKoreplan")) Is Nothing) Then
                MyBase.Tables.Add(New viewKoreplanDataTable(ds.Tables("viewKoreplan")))
            End If
            If (Not (ds.Tables("Ugedag")) Is Nothing) Then
                MyBase.Tables.Add(New UgedagDataTable(ds.Tables("Ugedag")))
            End If
            If (Not (ds.Tables("Vagt")) Is Nothing) Then
                MyBase.Tables.Add(New VagtDataTable(ds.Tables("Vagt")))
            End If
            If (Not (ds.Tables("Kunder")) Is Nothing) Then
                MyBase.Tables.Add(New KunderDataTable(ds.Tables("Kunder")))
            End If
            If (Not (ds.Tables("Rekvirent")) Is Nothing) Then
                MyBase.Tables.Add(New RekvirentDataTable(ds.Tables("Rekvirent")))
            End If
            If (Not (ds.Tables("KorePlanPassagerEdit")) Is Nothing) Then
                MyBase.Tables.Add(New KorePlanPassagerEditDataTable(ds.Tables("KorePlanPassagerEdit")))
            End If
            If (Not (ds.Tables("LaastePassagerer")) Is Nothing) Then
                MyBase.Tables.Add(New LaastePassagererDataTable(ds.Tables("LaastePassagerer")))
            End If
            If (Not (ds.Tables("KlargjorteTure")) Is Nothing) Then
                MyBase.Tables.Add(New KlargjorteTureDataTable(ds.Tables("KlargjorteTure")))
            End If
            If (Not (ds.Tables("KlargjortePassager")) Is Nothing) Then
                MyBase.Tables.Add(New KlargjortePassagerDataTable(ds.Tables("KlargjortePassager")))
            End If
            If (Not (ds.Tables("TreeAabneVogne")) Is Nothing) Then
                MyBase.Tables.Add(New TreeAabneVogneDataTable(ds.Tables("TreeAabneVogne")))
            End If
            If (Not (ds.Tables("TreeAabneTure")) Is Nothing) Then
                MyBase.Tables.Add(New TreeAabneTureDataTable(ds.Tables("TreeAabneTure")))
            End If
            If (Not (ds.Tables("TreeXpandedNodes")) Is Nothing) Then
                MyBase.Tables.Add(New TreeXpandedNodesDataTable(ds.Tables("TreeXpandedNodes")))
            End If
            If (Not (ds.Tables("TureTilGenberegn")) Is Nothing) Then
                MyBase.Tables.Add(New TureTilGenberegnDataTable(ds.Tables("TureTilGenberegn")))
            End If
            If (Not (ds.Tables("tmpTure")) Is Nothing) Then
                MyBase.Tables.Add(New tmpTureDataTable(ds.Tables("tmpTure")))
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
        Me.tableKorePlan = CType(MyBase.Tables("KorePlan"),KorePlanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlan) Is Nothing) Then
                Me.tableKorePlan.InitVars
            End If
        End If
        Me.tableKorePlanPassager = CType(MyBase.Tables("KorePlanPassager"),KorePlanPassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlanPassager) Is Nothing) Then
                Me.tableKorePlanPassager.InitVars
            End If
        End If
        Me.tableviewKoreplanPassager = CType(MyBase.Tables("viewKoreplanPassager"),viewKoreplanPassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKoreplanPassager) Is Nothing) Then
                Me.tableviewKoreplanPassager.InitVars
            End If
        End If
        Me.tableviewKoreplan = CType(MyBase.Tables("viewKoreplan"),viewKoreplanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKoreplan) Is Nothing) Then
                Me.tableviewKoreplan.InitVars
            End If
        End If
        Me.tableUgedag = CType(MyBase.Tables("Ugedag"),UgedagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUgedag) Is Nothing) Then
                Me.tableUgedag.InitVars
            End If
        End If
        Me.tableVagt = CType(MyBase.Tables("Vagt"),VagtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVagt) Is Nothing) Then
                Me.tableVagt.InitVars
            End If
        End If
        Me.tableKunder = CType(MyBase.Tables("Kunder"),KunderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunder) Is Nothing) Then
                Me.tableKunder.InitVars
            End If
        End If
        Me.tableRekvirent = CType(MyBase.Tables("Rekvirent"),RekvirentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRekvirent) Is Nothing) Then
                Me.tableRekvirent.InitVars
            End If
        End If
        Me.tableKorePlanPassagerEdit = CType(MyBase.Tables("KorePlanPassagerEdit"),KorePlanPassagerEditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKorePlanPassagerEdit) Is Nothing) Then
                Me.tableKorePlanPassagerEdit.InitVars
            End If
        End If
        Me.tableLaastePassagerer = CType(MyBase.Tables("LaastePassagerer"),LaastePassagererDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLaastePassagerer) Is Nothing) Then
                Me.tableLaastePassagerer.InitVars
            End If
        End If
        Me.tableKlargjorteTure = CType(MyBase.Tables("KlargjorteTure"),KlargjorteTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKlargjorteTure) Is Nothing) Then
                Me.tableKlargjorteTure.InitVars
            End If
        End If
        Me.tableKlargjortePassager = CType(MyBase.Tables("KlargjortePassager"),KlargjortePassagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKlargjortePassager) Is Nothing) Then
                Me.tableKlargjortePassager.InitVars
            End If
        End If
        Me.tableTreeAabneVogne = CType(MyBase.Tables("TreeAabneVogne"),TreeAabneVogneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeAabneVogne) Is Nothing) Then
                Me.tableTreeAabneVogne.InitVars
            End If
        End If
        Me.tableTreeAabneTure = CType(MyBase.Tables("TreeAabneTure"),TreeAabneTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeAabneTure) Is Nothing) Then
                Me.tableTreeAabneTure.InitVars
            End If
        End If
        Me.tableTreeXpandedNodes = CType(MyBase.Tables("TreeXpandedNodes"),TreeXpandedNodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreeXpandedNodes) Is Nothing) Then
                Me.tableTreeXpandedNodes.InitVars
            End If
        End If
        Me.tableTureTilGenberegn = CType(MyBase.Tables("TureTilGenberegn"),TureTilGenberegnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTureTilGenberegn) Is Nothing) Then
                Me.tableTureTilGenberegn.InitVars
            End If
        End If
        Me.tabletmpTure = CType(MyBase.Tables("tmpTure"),tmpTureDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletmpTure) Is Nothing) Then
                Me.tabletmpTure.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsUgePlan"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsUgePlan.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKorePlan = New KorePlanDataTable()
        MyBase.Tables.Add(Me.tableKorePlan)
        Me.tableKorePlanPassager = New KorePlanPassagerDataTable()
        MyBase.Tables.Add(Me.tableKorePlanPassager)
        Me.tableviewKoreplanPassager = New viewKoreplanPassagerDataTable()
        MyBase.Tables.Add(Me.tableviewKoreplanPassager)
        Me.tableviewKoreplan = New viewKoreplanDataTable()
        MyBase.Tables.Add(Me.tableviewKoreplan)
        Me.tableUgedag = New UgedagDataTable()
        MyBase.Tables.Add(Me.tableUgedag)
        Me.tableVagt = New VagtDataTable()
        MyBase.Tables.Add(Me.tableVagt)
        Me.tableKunder = New KunderDataTable()
        MyBase.Tables.Add(Me.tableKunder)
        Me.tableRekvirent = New RekvirentDataTable()
        MyBase.Tables.Add(Me.tableRekvirent)
        Me.tableKorePlanPassagerEdit = New KorePlanPassagerEditDataTable()
        MyBase.Tables.Add(Me.tableKorePlanPassagerEdit)
        Me.tableLaastePassagerer = New LaastePassagererDataTable()
        MyBase.Tables.Add(Me.tableLaastePassagerer)
        Me.tableKlargjorteTure = New KlargjorteTureDataTable()
        MyBase.Tables.Add(Me.tableKlargjorteTure)
        Me.tableKlargjortePassager = New KlargjortePassagerDataTable()
        MyBase.Tables.Add(Me.tableKlargjortePassager)
        Me.tableTreeAabneVogne = New TreeAabneVogneDataTable()
        MyBase.Tables.Add(Me.tableTreeAabneVogne)
        Me.tableTreeAabneTure = New TreeAabneTureDataTable()
        MyBase.Tables.Add(Me.tableTreeAabneTure)
        Me.tableTreeXpandedNodes = New TreeXpandedNodesDataTable()
        MyBase.Tables.Add(Me.tableTreeXpandedNodes)
        Me.tableTureTilGenberegn = New TureTilGenberegnDataTable()
        MyBase.Tables.Add(Me.tableTureTilGenberegn)
        Me.tabletmpTure = New tmpTureDataTable()
        MyBase.Tables.Add(Me.tabletmpTure)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeKorePlan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeKorePlanPassager() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeviewKoreplanPassager() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeviewKoreplan() As Boolean
        Return false
    End Function
    
End Class
