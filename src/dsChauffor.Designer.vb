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
