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

Partial Public Class dsUgePlan
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub KorePlanRowChangeEventHandler(ByVal sender As Object, ByVal e As KorePlanRowChangeEvent)

    Public Delegate Sub KorePlanPassagerRowChangeEventHandler(ByVal sender As Object, ByVal e As KorePlanPassagerRowChangeEvent)

    Public Delegate Sub KunderRowChangeEventHandler(ByVal sender As Object, ByVal e As KunderRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KorePlanDataTable
        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnNU As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterKoreTurIdent As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnAutoDato As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnBemarkning As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnPrisKode As Global.System.Data.DataColumn

        Private columnFakturaSats As Global.System.Data.DataColumn

        Private columnDistance As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnManualChanged As Global.System.Data.DataColumn

        Private columnVognNummer As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

        Private columnChauffor As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnChaufforPrisKode As Global.System.Data.DataColumn

        Private columnChaufforSats As Global.System.Data.DataColumn

        Private columnChaufforFastPris As Global.System.Data.DataColumn

        Private columnchDistance As Global.System.Data.DataColumn

        Private columnchPris As Global.System.Data.DataColumn

        Private columnchPrisType As Global.System.Data.DataColumn

        Private columnchFlex As Global.System.Data.DataColumn

        Private columnchFlexBrugerBetaling As Global.System.Data.DataColumn

        Private columnchStartTid As Global.System.Data.DataColumn

        Private columnchSlutTid As Global.System.Data.DataColumn

        Private columnchTidType As Global.System.Data.DataColumn

        Private columnBeregnetTid As Global.System.Data.DataColumn

        Private columnchAndetStartTid As Global.System.Data.DataColumn

        Private columnchAndetSlutTid As Global.System.Data.DataColumn

        Private columnchAfregning As Global.System.Data.DataColumn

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

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property NUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNU
            End Get
        End Property

        Public ReadOnly Property KorselIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorselIdent
            End Get
        End Property

        Public ReadOnly Property MasterKoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterKoreTurIdent
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
            End Get
        End Property

        Public ReadOnly Property AutoDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDato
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

        Public ReadOnly Property BemarkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemarkning
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property PrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisKode
            End Get
        End Property

        Public ReadOnly Property FakturaSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturaSats
            End Get
        End Property

        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property ManualChangedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualChanged
            End Get
        End Property

        Public ReadOnly Property VognNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognNummer
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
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

        Public ReadOnly Property ChaufforPrisKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforPrisKode
            End Get
        End Property

        Public ReadOnly Property ChaufforSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforSats
            End Get
        End Property

        Public ReadOnly Property ChaufforFastPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaufforFastPris
            End Get
        End Property

        Public ReadOnly Property chDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchDistance
            End Get
        End Property

        Public ReadOnly Property chPrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPris
            End Get
        End Property

        Public ReadOnly Property chPrisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchPrisType
            End Get
        End Property

        Public ReadOnly Property chFlexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlex
            End Get
        End Property

        Public ReadOnly Property chFlexBrugerBetalingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchFlexBrugerBetaling
            End Get
        End Property

        Public ReadOnly Property chStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchStartTid
            End Get
        End Property

        Public ReadOnly Property chSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchSlutTid
            End Get
        End Property

        Public ReadOnly Property chTidTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchTidType
            End Get
        End Property

        Public ReadOnly Property BeregnetTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeregnetTid
            End Get
        End Property

        Public ReadOnly Property chAndetStartTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAndetStartTid
            End Get
        End Property

        Public ReadOnly Property chAndetSlutTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAndetSlutTid
            End Get
        End Property

        Public ReadOnly Property chAfregningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchAfregning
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

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class viewKoreplanPassagerDataTable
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

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property KundeIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeIdent
            End Get
        End Property

        Public ReadOnly Property AntalPassagererColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntalPassagerer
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

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public ReadOnly Property RekvirentNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentNavn
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
            End Get
        End Property

        Public ReadOnly Property MasterStartDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterStartDato
            End Get
        End Property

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

        Public ReadOnly Property SamkorselKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamkorselKode
            End Get
        End Property

        Public ReadOnly Property MasterSlutDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSlutDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As viewKoreplanPassagerRow
            Get
                Return CType(Me.Rows(index),viewKoreplanPassagerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewKoreplanPassagerDataTable = CType(MyBase.Clone,viewKoreplanPassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewKoreplanPassagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnRekvirentNavn = MyBase.Columns("RekvirentNavn")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnMasterStartDato = MyBase.Columns("MasterStartDato")
            Me.columnStartDato = MyBase.Columns("StartDato")
            Me.columnSlutDato = MyBase.Columns("SlutDato")
            Me.columnSamkorselKode = MyBase.Columns("SamkorselKode")
            Me.columnMasterSlutDato = MyBase.Columns("MasterSlutDato")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnMasterStartDato = New Global.System.Data.DataColumn("MasterStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStartDato)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSlutDato = New Global.System.Data.DataColumn("SlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlutDato)
            Me.columnSamkorselKode = New Global.System.Data.DataColumn("SamkorselKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamkorselKode)
            Me.columnMasterSlutDato = New Global.System.Data.DataColumn("MasterSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSlutDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewKoreplanPassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewKoreplanPassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class viewKoreplanDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKoreplanRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangSted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnSamkorselKode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "viewKoreplan"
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

        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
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

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property SamkorselKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamkorselKode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As viewKoreplanRow
            Get
                Return CType(Me.Rows(index),viewKoreplanRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewKoreplanDataTable = CType(MyBase.Clone,viewKoreplanDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewKoreplanDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnVagt = MyBase.Columns("Vagt")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangSted = MyBase.Columns("AfgangSted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnSamkorselKode = MyBase.Columns("SamkorselKode")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangSted = New Global.System.Data.DataColumn("AfgangSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangSted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnSamkorselKode = New Global.System.Data.DataColumn("SamkorselKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamkorselKode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewKoreplanRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewKoreplanRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class UgedagDataTable
        Inherits Global.System.Data.TypedTableBase(Of UgedagRow)

        Private columnUgedagID As Global.System.Data.DataColumn

        Private columnUgedag As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Ugedag"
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

        Public ReadOnly Property UgedagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgedag
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As UgedagRow
            Get
                Return CType(Me.Rows(index),UgedagRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UgedagDataTable = CType(MyBase.Clone,UgedagDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UgedagDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUgedagID = MyBase.Columns("UgedagID")
            Me.columnUgedag = MyBase.Columns("Ugedag")
        End Sub

        Private Sub InitClass()
            Me.columnUgedagID = New Global.System.Data.DataColumn("UgedagID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedagID)
            Me.columnUgedag = New Global.System.Data.DataColumn("Ugedag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgedag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUgedagID}, true))
            Me.columnUgedagID.AllowDBNull = false
            Me.columnUgedagID.Unique = true
            Me.columnUgedag.MaxLength = 10
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UgedagRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UgedagRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VagtDataTable
        Inherits Global.System.Data.TypedTableBase(Of VagtRow)

        Private columnVagtID As Global.System.Data.DataColumn

        Private columnVogn As Global.System.Data.DataColumn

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

        Public ReadOnly Property VognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVogn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VagtRow
            Get
                Return CType(Me.Rows(index),VagtRow)
            End Get
        End Property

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
            Me.columnVogn = MyBase.Columns("Vogn")
        End Sub

        Private Sub InitClass()
            Me.columnVagtID = New Global.System.Data.DataColumn("VagtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagtID)
            Me.columnVogn = New Global.System.Data.DataColumn("Vogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVogn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVagtID}, true))
            Me.columnVagtID.AllowDBNull = false
            Me.columnVagtID.Unique = true
            Me.columnVogn.MaxLength = 50
        End Sub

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
    Partial Public Class KunderDataTable
        Inherits Global.System.Data.TypedTableBase(Of KunderRow)

        Private columnKundeID As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Kunder"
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

        Public ReadOnly Property KundeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeID
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KunderRow
            Get
                Return CType(Me.Rows(index),KunderRow)
            End Get
        End Property

        Public Event KunderRowChanging As KunderRowChangeEventHandler

        Public Event KunderRowChanged As KunderRowChangeEventHandler

        Public Event KunderRowDeleting As KunderRowChangeEventHandler

        Public Event KunderRowDeleted As KunderRowChangeEventHandler

        Public Function FindByKundeID(ByVal KundeID As Long) As KunderRow
            Return CType(Me.Rows.Find(New Object() {KundeID}),KunderRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KunderDataTable = CType(MyBase.Clone,KunderDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KunderDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKundeID = MyBase.Columns("KundeID")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
        End Sub

        Private Sub InitClass()
            Me.columnKundeID = New Global.System.Data.DataColumn("KundeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeID)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKundeID}, true))
            Me.columnKundeID.AllowDBNull = false
            Me.columnKundeID.Unique = true
            Me.columnKundeNavn.MaxLength = 50
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KunderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KunderRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RekvirentDataTable
        Inherits Global.System.Data.TypedTableBase(Of RekvirentRow)

        Private columnRekvirentID As Global.System.Data.DataColumn

        Private columnRekvirentNavn As Global.System.Data.DataColumn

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

        Public Default ReadOnly Property Item(ByVal index As Integer) As RekvirentRow
            Get
                Return CType(Me.Rows(index),RekvirentRow)
            End Get
        End Property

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
        End Sub

        Private Sub InitClass()
            Me.columnRekvirentID = New Global.System.Data.DataColumn("RekvirentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentID)
            Me.columnRekvirentNavn = New Global.System.Data.DataColumn("RekvirentNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentNavn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRekvirentID}, true))
            Me.columnRekvirentID.AllowDBNull = false
            Me.columnRekvirentID.Unique = true
            Me.columnRekvirentNavn.MaxLength = 50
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
    Partial Public Class KorePlanPassagerEditDataTable
        Inherits Global.System.Data.TypedTableBase(Of KorePlanPassagerEditRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnKorselIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAutoType As Global.System.Data.DataColumn

        Private columnAutoDato As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnKundeIdent As Global.System.Data.DataColumn

        Private columnAntalPassagerer As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnDistance As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnGruppe As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnKundeNummer As Global.System.Data.DataColumn

        Private columnKundeNavn As Global.System.Data.DataColumn

        Private columnMasterStartDato As Global.System.Data.DataColumn

        Private columnMasterSlutDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KorePlanPassagerEdit"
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

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property KoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurIdent
            End Get
        End Property

        Public ReadOnly Property KorselIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKorselIdent
            End Get
        End Property

        Public ReadOnly Property MasterPassagerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterPassagerIdent
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public ReadOnly Property AutoTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoType
            End Get
        End Property

        Public ReadOnly Property AutoDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDato
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property KundeIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeIdent
            End Get
        End Property

        Public ReadOnly Property AntalPassagererColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntalPassagerer
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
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

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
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

        Public ReadOnly Property GruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppe
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property KundeNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNummer
            End Get
        End Property

        Public ReadOnly Property KundeNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundeNavn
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As KorePlanPassagerEditRow
            Get
                Return CType(Me.Rows(index),KorePlanPassagerEditRow)
            End Get
        End Property

        Public Overloads Sub AddKorePlanPassagerEditRow(ByVal row As KorePlanPassagerEditRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KorePlanPassagerEditDataTable = CType(MyBase.Clone,KorePlanPassagerEditDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KorePlanPassagerEditDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnKorselIdent = MyBase.Columns("KorselIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAutoType = MyBase.Columns("AutoType")
            Me.columnAutoDato = MyBase.Columns("AutoDato")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnKundeIdent = MyBase.Columns("KundeIdent")
            Me.columnAntalPassagerer = MyBase.Columns("AntalPassagerer")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnGruppe = MyBase.Columns("Gruppe")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnKundeNummer = MyBase.Columns("KundeNummer")
            Me.columnKundeNavn = MyBase.Columns("KundeNavn")
            Me.columnMasterStartDato = MyBase.Columns("MasterStartDato")
            Me.columnMasterSlutDato = MyBase.Columns("MasterSlutDato")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnKorselIdent = New Global.System.Data.DataColumn("KorselIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorselIdent)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAutoType = New Global.System.Data.DataColumn("AutoType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoType)
            Me.columnAutoDato = New Global.System.Data.DataColumn("AutoDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoDato)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnKundeIdent = New Global.System.Data.DataColumn("KundeIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeIdent)
            Me.columnAntalPassagerer = New Global.System.Data.DataColumn("AntalPassagerer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntalPassagerer)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnGruppe = New Global.System.Data.DataColumn("Gruppe", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppe)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnKundeNummer = New Global.System.Data.DataColumn("KundeNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNummer)
            Me.columnKundeNavn = New Global.System.Data.DataColumn("KundeNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundeNavn)
            Me.columnMasterStartDato = New Global.System.Data.DataColumn("MasterStartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStartDato)
            Me.columnMasterSlutDato = New Global.System.Data.DataColumn("MasterSlutDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSlutDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnKoreTurIdent.AllowDBNull = false
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnBemærkning.MaxLength = 256
            Me.columnBagage.MaxLength = 24
            Me.columnKundeNummer.MaxLength = 6
            Me.columnKundeNavn.MaxLength = 50
        End Sub

        Public Function NewKorePlanPassagerEditRow() As KorePlanPassagerEditRow
            Return CType(Me.NewRow,KorePlanPassagerEditRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KorePlanPassagerEditRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KorePlanPassagerEditRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LaastePassagererDataTable
        Inherits Global.System.Data.TypedTableBase(Of LaastePassagererRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnAfgangTid As Global.System.Data.DataColumn

        Private columnAfgangsted As Global.System.Data.DataColumn

        Private columnAnkomstSted As Global.System.Data.DataColumn

        Private columnAnkomstTid As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnBemærkning As Global.System.Data.DataColumn

        Private columnBagage As Global.System.Data.DataColumn

        Private columnRekvirentIdent As Global.System.Data.DataColumn

        Private columnKoreUger As Global.System.Data.DataColumn

        Private columnPris As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnOverskriv As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LaastePassagerer"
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

        Public ReadOnly Property AnkomstTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstTid
            End Get
        End Property

        Public ReadOnly Property KoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreTurIdent
            End Get
        End Property

        Public ReadOnly Property BemærkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemærkning
            End Get
        End Property

        Public ReadOnly Property BagageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagage
            End Get
        End Property

        Public ReadOnly Property RekvirentIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRekvirentIdent
            End Get
        End Property

        Public ReadOnly Property KoreUgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoreUger
            End Get
        End Property

        Public ReadOnly Property PrisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPris
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LaastePassagererRow
            Get
                Return CType(Me.Rows(index),LaastePassagererRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LaastePassagererDataTable = CType(MyBase.Clone,LaastePassagererDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LaastePassagererDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnAfgangTid = MyBase.Columns("AfgangTid")
            Me.columnAfgangsted = MyBase.Columns("Afgangsted")
            Me.columnAnkomstSted = MyBase.Columns("AnkomstSted")
            Me.columnAnkomstTid = MyBase.Columns("AnkomstTid")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnBemærkning = MyBase.Columns("Bemærkning")
            Me.columnBagage = MyBase.Columns("Bagage")
            Me.columnRekvirentIdent = MyBase.Columns("RekvirentIdent")
            Me.columnKoreUger = MyBase.Columns("KoreUger")
            Me.columnPris = MyBase.Columns("Pris")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnOverskriv = MyBase.Columns("Overskriv")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnAfgangTid = New Global.System.Data.DataColumn("AfgangTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangTid)
            Me.columnAfgangsted = New Global.System.Data.DataColumn("Afgangsted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgangsted)
            Me.columnAnkomstSted = New Global.System.Data.DataColumn("AnkomstSted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstSted)
            Me.columnAnkomstTid = New Global.System.Data.DataColumn("AnkomstTid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstTid)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnBemærkning = New Global.System.Data.DataColumn("Bemærkning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemærkning)
            Me.columnBagage = New Global.System.Data.DataColumn("Bagage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagage)
            Me.columnRekvirentIdent = New Global.System.Data.DataColumn("RekvirentIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRekvirentIdent)
            Me.columnKoreUger = New Global.System.Data.DataColumn("KoreUger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreUger)
            Me.columnPris = New Global.System.Data.DataColumn("Pris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPris)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnOverskriv = New Global.System.Data.DataColumn("Overskriv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverskriv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnAfgangTid.MaxLength = 5
            Me.columnAfgangsted.MaxLength = 50
            Me.columnAnkomstSted.MaxLength = 50
            Me.columnAnkomstTid.MaxLength = 5
            Me.columnKoreTurIdent.AllowDBNull = false
            Me.columnBemærkning.MaxLength = 256
            Me.columnBagage.MaxLength = 24
            Me.columnOverskriv.DefaultValue = CType(False,Boolean)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LaastePassagererRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LaastePassagererRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KlargjorteTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of KlargjorteTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Private columnMasterKoreTurIdent As Global.System.Data.DataColumn

        Private columnVagt As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KlargjorteTure"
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

        Public ReadOnly Property MasterKoreTurIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterKoreTurIdent
            End Get
        End Property

        Public ReadOnly Property VagtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVagt
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KlargjorteTureRow
            Get
                Return CType(Me.Rows(index),KlargjorteTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KlargjorteTureDataTable = CType(MyBase.Clone,KlargjorteTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KlargjorteTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
            Me.columnDato = MyBase.Columns("Dato")
            Me.columnMasterKoreTurIdent = MyBase.Columns("MasterKoreTurIdent")
            Me.columnVagt = MyBase.Columns("Vagt")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.columnMasterKoreTurIdent = New Global.System.Data.DataColumn("MasterKoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterKoreTurIdent)
            Me.columnVagt = New Global.System.Data.DataColumn("Vagt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVagt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AutoIncrement = true
            Me.columnKoreTurID.AutoIncrementSeed = -1
            Me.columnKoreTurID.AutoIncrementStep = -1
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.ReadOnly = true
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KlargjorteTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KlargjorteTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KlargjortePassagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of KlargjortePassagerRow)

        Private columnPassagerID As Global.System.Data.DataColumn

        Private columnKoreTurIdent As Global.System.Data.DataColumn

        Private columnMasterPassagerIdent As Global.System.Data.DataColumn

        Private columnDato As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "KlargjortePassager"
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

        Public ReadOnly Property MasterPassagerIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterPassagerIdent
            End Get
        End Property

        Public ReadOnly Property DatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDato
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KlargjortePassagerRow
            Get
                Return CType(Me.Rows(index),KlargjortePassagerRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KlargjortePassagerDataTable = CType(MyBase.Clone,KlargjortePassagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KlargjortePassagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPassagerID = MyBase.Columns("PassagerID")
            Me.columnKoreTurIdent = MyBase.Columns("KoreTurIdent")
            Me.columnMasterPassagerIdent = MyBase.Columns("MasterPassagerIdent")
            Me.columnDato = MyBase.Columns("Dato")
        End Sub

        Private Sub InitClass()
            Me.columnPassagerID = New Global.System.Data.DataColumn("PassagerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassagerID)
            Me.columnKoreTurIdent = New Global.System.Data.DataColumn("KoreTurIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurIdent)
            Me.columnMasterPassagerIdent = New Global.System.Data.DataColumn("MasterPassagerIdent", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterPassagerIdent)
            Me.columnDato = New Global.System.Data.DataColumn("Dato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPassagerID}, true))
            Me.columnPassagerID.AutoIncrement = true
            Me.columnPassagerID.AutoIncrementSeed = -1
            Me.columnPassagerID.AutoIncrementStep = -1
            Me.columnPassagerID.AllowDBNull = false
            Me.columnPassagerID.ReadOnly = true
            Me.columnPassagerID.Unique = true
            Me.columnKoreTurIdent.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KlargjortePassagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KlargjortePassagerRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TreeAabneVogneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TreeAabneVogneRow)

        Private columnVognID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TreeAabneVogne"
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

        Public ReadOnly Property VognIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVognID
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TreeAabneVogneRow
            Get
                Return CType(Me.Rows(index),TreeAabneVogneRow)
            End Get
        End Property

        Public Overloads Sub AddTreeAabneVogneRow(ByVal row As TreeAabneVogneRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByVognID(ByVal VognID As Integer) As TreeAabneVogneRow
            Return CType(Me.Rows.Find(New Object() {VognID}),TreeAabneVogneRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TreeAabneVogneDataTable = CType(MyBase.Clone,TreeAabneVogneDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TreeAabneVogneDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnVognID = MyBase.Columns("VognID")
        End Sub

        Private Sub InitClass()
            Me.columnVognID = New Global.System.Data.DataColumn("VognID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVognID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVognID}, true))
            Me.columnVognID.AllowDBNull = false
            Me.columnVognID.Unique = true
        End Sub

        Public Function NewTreeAabneVogneRow() As TreeAabneVogneRow
            Return CType(Me.NewRow,TreeAabneVogneRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TreeAabneVogneRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TreeAabneVogneRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TreeAabneTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of TreeAabneTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TreeAabneTure"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TreeAabneTureRow
            Get
                Return CType(Me.Rows(index),TreeAabneTureRow)
            End Get
        End Property

        Public Overloads Sub AddTreeAabneTureRow(ByVal row As TreeAabneTureRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByKoreTurID(ByVal KoreTurID As Long) As TreeAabneTureRow
            Return CType(Me.Rows.Find(New Object() {KoreTurID}),TreeAabneTureRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TreeAabneTureDataTable = CType(MyBase.Clone,TreeAabneTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TreeAabneTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.Unique = true
        End Sub

        Public Function NewTreeAabneTureRow() As TreeAabneTureRow
            Return CType(Me.NewRow,TreeAabneTureRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TreeAabneTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TreeAabneTureRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TreeXpandedNodesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TreeXpandedNodesRow)

        Private columnNodeName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TreeXpandedNodes"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TreeXpandedNodesRow
            Get
                Return CType(Me.Rows(index),TreeXpandedNodesRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TreeXpandedNodesDataTable = CType(MyBase.Clone,TreeXpandedNodesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TreeXpandedNodesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNodeName = MyBase.Columns("NodeName")
        End Sub

        Private Sub InitClass()
            Me.columnNodeName = New Global.System.Data.DataColumn("NodeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNodeName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNodeName}, true))
            Me.columnNodeName.AllowDBNull = false
            Me.columnNodeName.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TreeXpandedNodesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TreeXpandedNodesRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TureTilGenberegnDataTable
        Inherits Global.System.Data.TypedTableBase(Of TureTilGenberegnRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TureTilGenberegn"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As TureTilGenberegnRow
            Get
                Return CType(Me.Rows(index),TureTilGenberegnRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TureTilGenberegnDataTable = CType(MyBase.Clone,TureTilGenberegnDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TureTilGenberegnDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TureTilGenberegnRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TureTilGenberegnRow)
        End Function

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tmpTureDataTable
        Inherits Global.System.Data.TypedTableBase(Of tmpTureRow)

        Private columnKoreTurID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tmpTure"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As tmpTureRow
            Get
                Return CType(Me.Rows(index),tmpTureRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tmpTureDataTable = CType(MyBase.Clone,tmpTureDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tmpTureDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKoreTurID = MyBase.Columns("KoreTurID")
        End Sub

        Private Sub InitClass()
            Me.columnKoreTurID = New Global.System.Data.DataColumn("KoreTurID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoreTurID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKoreTurID}, true))
            Me.columnKoreTurID.AllowDBNull = false
            Me.columnKoreTurID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tmpTureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tmpTureRow)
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

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.DatoColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.KorselIdentColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.AutoTypeColumn) = value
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

        Public Property Bemarkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.BemarkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemarkning' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.BemarkningColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.StatusColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.PrisColumn) = value
            End Set
        End Property

        Public Property PrisKode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.PrisKodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrisKode' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.PrisKodeColumn) = value
            End Set
        End Property

        Public Property FakturaSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.FakturaSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaSats' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.FakturaSatsColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.DistanceColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property ManualChanged() As Boolean
            Get
                Return CType(Me(Me.tableKorePlan.ManualChangedColumn),Boolean)
            End Get
            Set
                Me(Me.tableKorePlan.ManualChangedColumn) = value
            End Set
        End Property

        Public Property VognNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.VognNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VognNummer' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.VognNummerColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Return CType(Me(Me.tableKorePlan.KoreUgerColumn),Integer)
            End Get
            Set
                Me(Me.tableKorePlan.KoreUgerColumn) = value
            End Set
        End Property

        Public Property Vogn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.VognColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.VognColumn) = value
            End Set
        End Property

        Public Property Chauffor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.ChaufforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chauffor' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.ChaufforColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.VagtColumn) = value
            End Set
        End Property

        Public Property ChaufforPrisKode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.ChaufforPrisKodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforPrisKode' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.ChaufforPrisKodeColumn) = value
            End Set
        End Property

        Public Property ChaufforSats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.ChaufforSatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforSats' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.ChaufforSatsColumn) = value
            End Set
        End Property

        Public Property ChaufforFastPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.ChaufforFastPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaufforFastPris' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.ChaufforFastPrisColumn) = value
            End Set
        End Property

        Public Property chDistance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chDistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chDistance' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chDistanceColumn) = value
            End Set
        End Property

        Public Property chPris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chPrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPris' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chPrisColumn) = value
            End Set
        End Property

        Public Property chPrisType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chPrisTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chPrisType' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chPrisTypeColumn) = value
            End Set
        End Property

        Public Property chFlex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chFlexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlex' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chFlexColumn) = value
            End Set
        End Property

        Public Property chFlexBrugerBetaling() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chFlexBrugerBetalingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chFlexBrugerBetaling' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chFlexBrugerBetalingColumn) = value
            End Set
        End Property

        Public Property chTidType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chTidTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chTidType' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chTidTypeColumn) = value
            End Set
        End Property

        Public Property BeregnetTid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.BeregnetTidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeregnetTid' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.BeregnetTidColumn) = value
            End Set
        End Property

        Public Property chAfregning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlan.chAfregningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chAfregning' in table 'KorePlan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlan.chAfregningColumn) = value
            End Set
        End Property

        Public Sub SetDatoNull()
            Me(Me.tableKorePlan.DatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMasterKoreTurIdentNull()
            Me(Me.tableKorePlan.MasterKoreTurIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAutoDatoNull()
            Me(Me.tableKorePlan.AutoDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangTidNull()
            Me(Me.tableKorePlan.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstTidNull()
            Me(Me.tableKorePlan.AnkomstTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAfgangStedNull()
            Me(Me.tableKorePlan.AfgangStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetAnkomstStedNull()
            Me(Me.tableKorePlan.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBemarkningNull()
            Me(Me.tableKorePlan.BemarkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlan.RekvirentIdentColumn)
        End Function

        Public Sub SetRekvirentIdentNull()
            Me(Me.tableKorePlan.RekvirentIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognNummerNull()
            Me(Me.tableKorePlan.VognNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetVognNull()
            Me(Me.tableKorePlan.VognColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChaufforNull()
            Me(Me.tableKorePlan.ChaufforColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchStartTidNull()
            Me(Me.tableKorePlan.chStartTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchSlutTidNull()
            Me(Me.tableKorePlan.chSlutTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBeregnetTidNull()
            Me(Me.tableKorePlan.BeregnetTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAndetStartTidNull()
            Me(Me.tableKorePlan.chAndetStartTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetchAndetSlutTidNull()
            Me(Me.tableKorePlan.chAndetSlutTidColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanPassagerRow
        Inherits Global.System.Data.DataRow

        Private tableKorePlanPassager As KorePlanPassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKorePlanPassager = CType(Me.Table,KorePlanPassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableKorePlanPassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlanPassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableKorePlanPassager.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlanPassager.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KoreUgerColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.KundeNavnColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassager.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'KorePlanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassager.MasterSlutDatoColumn) = value
            End Set
        End Property

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.RekvirentIdentColumn)
        End Function

        Public Function IsAfgangTidNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.AfgangTidColumn)
        End Function

        Public Function IsAnkomstTidNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.AnkomstTidColumn)
        End Function

        Public Function IsAfgangstedNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.AfgangstedColumn)
        End Function

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassager.AnkomstStedColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viewKoreplanPassagerRow
        Inherits Global.System.Data.DataRow

        Private tableviewKoreplanPassager As viewKoreplanPassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKoreplanPassager = CType(Me.Table,viewKoreplanPassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableviewKoreplanPassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.KoreTurIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreTurIdent' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.DatoColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.BemærkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.KundeNavnColumn) = value
            End Set
        End Property

        Public Property RekvirentNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.RekvirentNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentNavn' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.RekvirentNavnColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.KoreUgerColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.AutoTypeColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.StartDatoColumn) = value
            End Set
        End Property

        Public Property SlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.SlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlutDato' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.SlutDatoColumn) = value
            End Set
        End Property

        Public Property SamkorselKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.SamkorselKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamkorselKode' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.SamkorselKodeColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplanPassager.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'viewKoreplanPassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplanPassager.MasterSlutDatoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viewKoreplanRow
        Inherits Global.System.Data.DataRow

        Private tableviewKoreplan As viewKoreplanDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKoreplan = CType(Me.Table,viewKoreplanDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableviewKoreplan.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewKoreplan.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.VagtColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.AutoTypeColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property AfgangSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.AfgangStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangSted' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.AfgangStedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.PrisColumn) = value
            End Set
        End Property

        Public Property SamkorselKode() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKoreplan.SamkorselKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamkorselKode' in table 'viewKoreplan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKoreplan.SamkorselKodeColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UgedagRow
        Inherits Global.System.Data.DataRow

        Private tableUgedag As UgedagDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUgedag = CType(Me.Table,UgedagDataTable)
        End Sub

        Public Property Ugedag() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgedag.UgedagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ugedag' in table 'Ugedag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgedag.UgedagColumn) = value
            End Set
        End Property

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

        Public Property Vogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableVagt.VognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vogn' in table 'Vagt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVagt.VognColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KunderRow
        Inherits Global.System.Data.DataRow

        Private tableKunder As KunderDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKunder = CType(Me.Table,KunderDataTable)
        End Sub

        Public Property KundeID() As Long
            Get
                Return CType(Me(Me.tableKunder.KundeIDColumn),Long)
            End Get
            Set
                Me(Me.tableKunder.KundeIDColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKunder.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'Kunder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKunder.KundeNavnColumn) = value
            End Set
        End Property

        Public Function IsKundeNavnNull() As Boolean
            Return Me.IsNull(Me.tableKunder.KundeNavnColumn)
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

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KorePlanPassagerEditRow
        Inherits Global.System.Data.DataRow

        Private tableKorePlanPassagerEdit As KorePlanPassagerEditDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKorePlanPassagerEdit = CType(Me.Table,KorePlanPassagerEditDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableKorePlanPassagerEdit.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableKorePlanPassagerEdit.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property KorselIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.KorselIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KorselIdent' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.KorselIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.DatoColumn) = value
            End Set
        End Property

        Public Property AutoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.AutoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoType' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.AutoTypeColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.KoreUgerColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KundeIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.KundeIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeIdent' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.KundeIdentColumn) = value
            End Set
        End Property

        Public Property AntalPassagerer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.AntalPassagererColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalPassagerer' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.AntalPassagererColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.StatusColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.AfgangTidColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.BemærkningColumn) = value
            End Set
        End Property

        Public Property Distance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.DistanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distance' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.DistanceColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.PrisColumn) = value
            End Set
        End Property

        Public Property Gruppe() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.GruppeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gruppe' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.GruppeColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.BagageColumn) = value
            End Set
        End Property

        Public Property KundeNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.KundeNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNummer' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.KundeNummerColumn) = value
            End Set
        End Property

        Public Property KundeNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.KundeNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KundeNavn' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.KundeNavnColumn) = value
            End Set
        End Property

        Public Property MasterStartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.MasterStartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterStartDato' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.MasterStartDatoColumn) = value
            End Set
        End Property

        Public Property MasterSlutDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKorePlanPassagerEdit.MasterSlutDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSlutDato' in table 'KorePlanPassagerEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKorePlanPassagerEdit.MasterSlutDatoColumn) = value
            End Set
        End Property

        Public Sub SetKorselIdentNull()
            Me(Me.tableKorePlanPassagerEdit.KorselIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMasterPassagerIdentNull()
            Me(Me.tableKorePlanPassagerEdit.MasterPassagerIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDatoNull()
            Me(Me.tableKorePlanPassagerEdit.DatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAutoTypeNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.AutoTypeColumn)
        End Function

        Public Sub SetAutoTypeNull()
            Me(Me.tableKorePlanPassagerEdit.AutoTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAutoDatoNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.AutoDatoColumn)
        End Function

        Public Sub SetAutoDatoNull()
            Me(Me.tableKorePlanPassagerEdit.AutoDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKoreUgerNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.KoreUgerColumn)
        End Function

        Public Sub SetKoreUgerNull()
            Me(Me.tableKorePlanPassagerEdit.KoreUgerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRekvirentIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.RekvirentIdentColumn)
        End Function

        Public Sub SetRekvirentIdentNull()
            Me(Me.tableKorePlanPassagerEdit.RekvirentIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKundeIdentNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.KundeIdentColumn)
        End Function

        Public Sub SetKundeIdentNull()
            Me(Me.tableKorePlanPassagerEdit.KundeIdentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAntalPassagererNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.AntalPassagererColumn)
        End Function

        Public Sub SetAntalPassagererNull()
            Me(Me.tableKorePlanPassagerEdit.AntalPassagererColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.StatusColumn)
        End Function

        Public Sub SetAfgangTidNull()
            Me(Me.tableKorePlanPassagerEdit.AfgangTidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAfgangstedNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.AfgangstedColumn)
        End Function

        Public Sub SetAfgangstedNull()
            Me(Me.tableKorePlanPassagerEdit.AfgangstedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnkomstStedNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.AnkomstStedColumn)
        End Function

        Public Sub SetAnkomstStedNull()
            Me(Me.tableKorePlanPassagerEdit.AnkomstStedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBemærkningNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.BemærkningColumn)
        End Function

        Public Sub SetBemærkningNull()
            Me(Me.tableKorePlanPassagerEdit.BemærkningColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistanceNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.DistanceColumn)
        End Function

        Public Sub SetDistanceNull()
            Me(Me.tableKorePlanPassagerEdit.DistanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrisNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.PrisColumn)
        End Function

        Public Sub SetPrisNull()
            Me(Me.tableKorePlanPassagerEdit.PrisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGruppeNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.GruppeColumn)
        End Function

        Public Sub SetGruppeNull()
            Me(Me.tableKorePlanPassagerEdit.GruppeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBagageNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.BagageColumn)
        End Function

        Public Sub SetBagageNull()
            Me(Me.tableKorePlanPassagerEdit.BagageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKundeNummerNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.KundeNummerColumn)
        End Function

        Public Sub SetKundeNummerNull()
            Me(Me.tableKorePlanPassagerEdit.KundeNummerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKundeNavnNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.KundeNavnColumn)
        End Function

        Public Sub SetKundeNavnNull()
            Me(Me.tableKorePlanPassagerEdit.KundeNavnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMasterStartDatoNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.MasterStartDatoColumn)
        End Function

        Public Sub SetMasterStartDatoNull()
            Me(Me.tableKorePlanPassagerEdit.MasterStartDatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMasterSlutDatoNull() As Boolean
            Return Me.IsNull(Me.tableKorePlanPassagerEdit.MasterSlutDatoColumn)
        End Function

        Public Sub SetMasterSlutDatoNull()
            Me(Me.tableKorePlanPassagerEdit.MasterSlutDatoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LaastePassagererRow
        Inherits Global.System.Data.DataRow

        Private tableLaastePassagerer As LaastePassagererDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLaastePassagerer = CType(Me.Table,LaastePassagererDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableLaastePassagerer.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableLaastePassagerer.PassagerIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.DatoColumn) = value
            End Set
        End Property

        Public Property AfgangTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.AfgangTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfgangTid' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.AfgangTidColumn) = value
            End Set
        End Property

        Public Property Afgangsted() As String
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.AfgangstedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Afgangsted' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.AfgangstedColumn) = value
            End Set
        End Property

        Public Property AnkomstSted() As String
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.AnkomstStedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstSted' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.AnkomstStedColumn) = value
            End Set
        End Property

        Public Property AnkomstTid() As String
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.AnkomstTidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnkomstTid' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.AnkomstTidColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableLaastePassagerer.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableLaastePassagerer.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property Bemærkning() As String
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.BemærkningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bemærkning' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.BemærkningColumn) = value
            End Set
        End Property

        Public Property Bagage() As String
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.BagageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagage' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.BagageColumn) = value
            End Set
        End Property

        Public Property RekvirentIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.RekvirentIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RekvirentIdent' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.RekvirentIdentColumn) = value
            End Set
        End Property

        Public Property KoreUger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.KoreUgerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KoreUger' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.KoreUgerColumn) = value
            End Set
        End Property

        Public Property Pris() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.PrisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pris' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.PrisColumn) = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLaastePassagerer.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'LaastePassagerer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLaastePassagerer.StatusColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KlargjorteTureRow
        Inherits Global.System.Data.DataRow

        Private tableKlargjorteTure As KlargjorteTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKlargjorteTure = CType(Me.Table,KlargjorteTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableKlargjorteTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableKlargjorteTure.KoreTurIDColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKlargjorteTure.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KlargjorteTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlargjorteTure.DatoColumn) = value
            End Set
        End Property

        Public Property Vagt() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKlargjorteTure.VagtColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vagt' in table 'KlargjorteTure' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlargjorteTure.VagtColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KlargjortePassagerRow
        Inherits Global.System.Data.DataRow

        Private tableKlargjortePassager As KlargjortePassagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKlargjortePassager = CType(Me.Table,KlargjortePassagerDataTable)
        End Sub

        Public Property PassagerID() As Long
            Get
                Return CType(Me(Me.tableKlargjortePassager.PassagerIDColumn),Long)
            End Get
            Set
                Me(Me.tableKlargjortePassager.PassagerIDColumn) = value
            End Set
        End Property

        Public Property KoreTurIdent() As Long
            Get
                Return CType(Me(Me.tableKlargjortePassager.KoreTurIdentColumn),Long)
            End Get
            Set
                Me(Me.tableKlargjortePassager.KoreTurIdentColumn) = value
            End Set
        End Property

        Public Property MasterPassagerIdent() As Long
            Get
                Try 
                    Return CType(Me(Me.tableKlargjortePassager.MasterPassagerIdentColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterPassagerIdent' in table 'KlargjortePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlargjortePassager.MasterPassagerIdentColumn) = value
            End Set
        End Property

        Public Property Dato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKlargjortePassager.DatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dato' in table 'KlargjortePassager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKlargjortePassager.DatoColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TreeAabneVogneRow
        Inherits Global.System.Data.DataRow

        Private tableTreeAabneVogne As TreeAabneVogneDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTreeAabneVogne = CType(Me.Table,TreeAabneVogneDataTable)
        End Sub

        Public Property VognID() As Integer
            Get
                Return CType(Me(Me.tableTreeAabneVogne.VognIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTreeAabneVogne.VognIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TreeAabneTureRow
        Inherits Global.System.Data.DataRow

        Private tableTreeAabneTure As TreeAabneTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTreeAabneTure = CType(Me.Table,TreeAabneTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableTreeAabneTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableTreeAabneTure.KoreTurIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TreeXpandedNodesRow
        Inherits Global.System.Data.DataRow

        Private tableTreeXpandedNodes As TreeXpandedNodesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTreeXpandedNodes = CType(Me.Table,TreeXpandedNodesDataTable)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TureTilGenberegnRow
        Inherits Global.System.Data.DataRow

        Private tableTureTilGenberegn As TureTilGenberegnDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTureTilGenberegn = CType(Me.Table,TureTilGenberegnDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tableTureTilGenberegn.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tableTureTilGenberegn.KoreTurIDColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tmpTureRow
        Inherits Global.System.Data.DataRow

        Private tabletmpTure As tmpTureDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletmpTure = CType(Me.Table,tmpTureDataTable)
        End Sub

        Public Property KoreTurID() As Long
            Get
                Return CType(Me(Me.tabletmpTure.KoreTurIDColumn),Long)
            End Get
            Set
                Me(Me.tabletmpTure.KoreTurIDColumn) = value
            End Set
        End Property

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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KorePlanPassagerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KorePlanPassagerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KorePlanPassagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KunderRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KunderRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KunderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
