Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DictionaryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DictionaryDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDictionary As DictionaryDataTable
    
    Private tableDictionaryGloss As DictionaryGlossDataTable
    
    Private tableFrame As FrameDataTable
    
    Private tableSigninSignListSubTitles As SigninSignListSubTitlesDataTable
    
    Private tableSignList As SignListDataTable
    
    Private tableSignListSubTitles As SignListSubTitlesDataTable
    
    Private tableSignSequence As SignSequenceDataTable
    
    Private tableSignSymbols As SignSymbolsDataTable
    
    Private tableVersion As VersionDataTable
    
    Private tableSignsBilingual As SignsBilingualDataTable
    
    Private tableSignsbyGlossesBilingual As SignsbyGlossesBilingualDataTable
    
    Private tableSignsbyGlossesUnilingual As SignsbyGlossesUnilingualDataTable
    
    Private tablePuddleText As PuddleTextDataTable
    
    Private relationFK_DictionaryGloss_0 As Global.System.Data.DataRelation
    
    Private relationFK_SigninSignListSubTitles_0 As Global.System.Data.DataRelation
    
    Private relationFK_SigninSignListSubTitles_1 As Global.System.Data.DataRelation
    
    Private relationFK_SignListSubTitles_0 As Global.System.Data.DataRelation
    
    Private relationFK_SignSymbols_0 As Global.System.Data.DataRelation
    
    Private relationFK_SignSequence_0 As Global.System.Data.DataRelation
    
    Private relationDictionary_Frame As Global.System.Data.DataRelation
    
    Private relationDictionary_PuddleText As Global.System.Data.DataRelation
    
    Private relationFK_DictionaryGloss_02 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("Dictionary")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryDataTable(ds.Tables("Dictionary")))
            End If
            If (Not (ds.Tables("DictionaryGloss")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryGlossDataTable(ds.Tables("DictionaryGloss")))
            End If
            If (Not (ds.Tables("Frame")) Is Nothing) Then
                MyBase.Tables.Add(New FrameDataTable(ds.Tables("Frame")))
            End If
            If (Not (ds.Tables("SigninSignListSubTitles")) Is Nothing) Then
                MyBase.Tables.Add(New SigninSignListSubTitlesDataTable(ds.Tables("SigninSignListSubTitles")))
            End If
            If (Not (ds.Tables("SignList")) Is Nothing) Then
                MyBase.Tables.Add(New SignListDataTable(ds.Tables("SignList")))
            End If
            If (Not (ds.Tables("SignListSubTitles")) Is Nothing) Then
                MyBase.Tables.Add(New SignListSubTitlesDataTable(ds.Tables("SignListSubTitles")))
            End If
            If (Not (ds.Tables("SignSequence")) Is Nothing) Then
                MyBase.Tables.Add(New SignSequenceDataTable(ds.Tables("SignSequence")))
            End If
            If (Not (ds.Tables("SignSymbols")) Is Nothing) Then
                MyBase.Tables.Add(New SignSymbolsDataTable(ds.Tables("SignSymbols")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            If (Not (ds.Tables("SignsBilingual")) Is Nothing) Then
                MyBase.Tables.Add(New SignsBilingualDataTable(ds.Tables("SignsBilingual")))
            End If
            If (Not (ds.Tables("SignsbyGlossesBilingual")) Is Nothing) Then
                MyBase.Tables.Add(New SignsbyGlossesBilingualDataTable(ds.Tables("SignsbyGlossesBilingual")))
            End If
            If (Not (ds.Tables("SignsbyGlossesUnilingual")) Is Nothing) Then
                MyBase.Tables.Add(New SignsbyGlossesUnilingualDataTable(ds.Tables("SignsbyGlossesUnilingual")))
            End If
            If (Not (ds.Tables("PuddleText")) Is Nothing) Then
                MyBase.Tables.Add(New PuddleTextDataTable(ds.Tables("PuddleText")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dictionary() As DictionaryDataTable
        Get
            Return Me.tableDictionary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DictionaryGloss() As DictionaryGlossDataTable
        Get
            Return Me.tableDictionaryGloss
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Frame() As FrameDataTable
        Get
            Return Me.tableFrame
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SigninSignListSubTitles() As SigninSignListSubTitlesDataTable
        Get
            Return Me.tableSigninSignListSubTitles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignList() As SignListDataTable
        Get
            Return Me.tableSignList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignListSubTitles() As SignListSubTitlesDataTable
        Get
            Return Me.tableSignListSubTitles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignSequence() As SignSequenceDataTable
        Get
            Return Me.tableSignSequence
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignSymbols() As SignSymbolsDataTable
        Get
            Return Me.tableSignSymbols
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Version() As VersionDataTable
        Get
            Return Me.tableVersion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignsBilingual() As SignsBilingualDataTable
        Get
            Return Me.tableSignsBilingual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignsbyGlossesBilingual() As SignsbyGlossesBilingualDataTable
        Get
            Return Me.tableSignsbyGlossesBilingual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignsbyGlossesUnilingual() As SignsbyGlossesUnilingualDataTable
        Get
            Return Me.tableSignsbyGlossesUnilingual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PuddleText() As PuddleTextDataTable
        Get
            Return Me.tablePuddleText
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DictionaryDataSet = CType(MyBase.Clone,DictionaryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Dictionary")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryDataTable(ds.Tables("Dictionary")))
            End If
            If (Not (ds.Tables("DictionaryGloss")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryGlossDataTable(ds.Tables("DictionaryGloss")))
            End If
            If (Not (ds.Tables("Frame")) Is Nothing) Then
                MyBase.Tables.Add(New FrameDataTable(ds.Tables("Frame")))
            End If
            If (Not (ds.Tables("SigninSignListSubTitles")) Is Nothing) Then
                MyBase.Tables.Add(New SigninSignListSubTitlesDataTable(ds.Tables("SigninSignListSubTitles")))
            End If
            If (Not (ds.Tables("SignList")) Is Nothing) Then
                MyBase.Tables.Add(New SignListDataTable(ds.Tables("SignList")))
            End If
            If (Not (ds.Tables("SignListSubTitles")) Is Nothing) Then
                MyBase.Tables.Add(New SignListSubTitlesDataTable(ds.Tables("SignListSubTitles")))
            End If
            If (Not (ds.Tables("SignSequence")) Is Nothing) Then
                MyBase.Tables.Add(New SignSequenceDataTable(ds.Tables("SignSequence")))
            End If
            If (Not (ds.Tables("SignSymbols")) Is Nothing) Then
                MyBase.Tables.Add(New SignSymbolsDataTable(ds.Tables("SignSymbols")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            If (Not (ds.Tables("SignsBilingual")) Is Nothing) Then
                MyBase.Tables.Add(New SignsBilingualDataTable(ds.Tables("SignsBilingual")))
            End If
            If (Not (ds.Tables("SignsbyGlossesBilingual")) Is Nothing) Then
                MyBase.Tables.Add(New SignsbyGlossesBilingualDataTable(ds.Tables("SignsbyGlossesBilingual")))
            End If
            If (Not (ds.Tables("SignsbyGlossesUnilingual")) Is Nothing) Then
                MyBase.Tables.Add(New SignsbyGlossesUnilingualDataTable(ds.Tables("SignsbyGlossesUnilingual")))
            End If
            If (Not (ds.Tables("PuddleText")) Is Nothing) Then
                MyBase.Tables.Add(New PuddleTextDataTable(ds.Tables("PuddleText")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDictionary = CType(MyBase.Tables("Dictionary"),DictionaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDictionary) Is Nothing) Then
                Me.tableDictionary.InitVars
            End If
        End If
        Me.tableDictionaryGloss = CType(MyBase.Tables("DictionaryGloss"),DictionaryGlossDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDictionaryGloss) Is Nothing) Then
                Me.tableDictionaryGloss.InitVars
            End If
        End If
        Me.tableFrame = CType(MyBase.Tables("Frame"),FrameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrame) Is Nothing) Then
                Me.tableFrame.InitVars
            End If
        End If
        Me.tableSigninSignListSubTitles = CType(MyBase.Tables("SigninSignListSubTitles"),SigninSignListSubTitlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSigninSignListSubTitles) Is Nothing) Then
                Me.tableSigninSignListSubTitles.InitVars
            End If
        End If
        Me.tableSignList = CType(MyBase.Tables("SignList"),SignListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignList) Is Nothing) Then
                Me.tableSignList.InitVars
            End If
        End If
        Me.tableSignListSubTitles = CType(MyBase.Tables("SignListSubTitles"),SignListSubTitlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignListSubTitles) Is Nothing) Then
                Me.tableSignListSubTitles.InitVars
            End If
        End If
        Me.tableSignSequence = CType(MyBase.Tables("SignSequence"),SignSequenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignSequence) Is Nothing) Then
                Me.tableSignSequence.InitVars
            End If
        End If
        Me.tableSignSymbols = CType(MyBase.Tables("SignSymbols"),SignSymbolsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignSymbols) Is Nothing) Then
                Me.tableSignSymbols.InitVars
            End If
        End If
        Me.tableVersion = CType(MyBase.Tables("Version"),VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersion) Is Nothing) Then
                Me.tableVersion.InitVars
            End If
        End If
        Me.tableSignsBilingual = CType(MyBase.Tables("SignsBilingual"),SignsBilingualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignsBilingual) Is Nothing) Then
                Me.tableSignsBilingual.InitVars
            End If
        End If
        Me.tableSignsbyGlossesBilingual = CType(MyBase.Tables("SignsbyGlossesBilingual"),SignsbyGlossesBilingualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignsbyGlossesBilingual) Is Nothing) Then
                Me.tableSignsbyGlossesBilingual.InitVars
            End If
        End If
        Me.tableSignsbyGlossesUnilingual = CType(MyBase.Tables("SignsbyGlossesUnilingual"),SignsbyGlossesUnilingualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignsbyGlossesUnilingual) Is Nothing) Then
                Me.tableSignsbyGlossesUnilingual.InitVars
            End If
        End If
        Me.tablePuddleText = CType(MyBase.Tables("PuddleText"),PuddleTextDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuddleText) Is Nothing) Then
                Me.tablePuddleText.InitVars
            End If
        End If
        Me.relationFK_DictionaryGloss_0 = Me.Relations("FK_DictionaryGloss_0")
        Me.relationFK_SigninSignListSubTitles_0 = Me.Relations("FK_SigninSignListSubTitles_0")
        Me.relationFK_SigninSignListSubTitles_1 = Me.Relations("FK_SigninSignListSubTitles_1")
        Me.relationFK_SignListSubTitles_0 = Me.Relations("FK_SignListSubTitles_0")
        Me.relationFK_SignSymbols_0 = Me.Relations("FK_SignSymbols_0")
        Me.relationFK_SignSequence_0 = Me.Relations("FK_SignSequence_0")
        Me.relationDictionary_Frame = Me.Relations("Dictionary_Frame")
        Me.relationDictionary_PuddleText = Me.Relations("Dictionary_PuddleText")
        Me.relationFK_DictionaryGloss_02 = Me.Relations("FK_DictionaryGloss_02")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DictionaryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DictionaryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDictionary = New DictionaryDataTable()
        MyBase.Tables.Add(Me.tableDictionary)
        Me.tableDictionaryGloss = New DictionaryGlossDataTable()
        MyBase.Tables.Add(Me.tableDictionaryGloss)
        Me.tableFrame = New FrameDataTable()
        MyBase.Tables.Add(Me.tableFrame)
        Me.tableSigninSignListSubTitles = New SigninSignListSubTitlesDataTable()
        MyBase.Tables.Add(Me.tableSigninSignListSubTitles)
        Me.tableSignList = New SignListDataTable()
        MyBase.Tables.Add(Me.tableSignList)
        Me.tableSignListSubTitles = New SignListSubTitlesDataTable()
        MyBase.Tables.Add(Me.tableSignListSubTitles)
        Me.tableSignSequence = New SignSequenceDataTable()
        MyBase.Tables.Add(Me.tableSignSequence)
        Me.tableSignSymbols = New SignSymbolsDataTable()
        MyBase.Tables.Add(Me.tableSignSymbols)
        Me.tableVersion = New VersionDataTable()
        MyBase.Tables.Add(Me.tableVersion)
        Me.tableSignsBilingual = New SignsBilingualDataTable()
        MyBase.Tables.Add(Me.tableSignsBilingual)
        Me.tableSignsbyGlossesBilingual = New SignsbyGlossesBilingualDataTable()
        MyBase.Tables.Add(Me.tableSignsbyGlossesBilingual)
        Me.tableSignsbyGlossesUnilingual = New SignsbyGlossesUnilingualDataTable()
        MyBase.Tables.Add(Me.tableSignsbyGlossesUnilingual)
        Me.tablePuddleText = New PuddleTextDataTable()
        MyBase.Tables.Add(Me.tablePuddleText)
        Me.relationFK_DictionaryGloss_0 = New Global.System.Data.DataRelation("FK_DictionaryGloss_0", New Global.System.Data.DataColumn() {Me.tableDictionary.IDDictionaryColumn}, New Global.System.Data.DataColumn() {Me.tableDictionaryGloss.IDDictionaryColumn}, false)
        Me.Relations.Add(Me.relationFK_DictionaryGloss_0)
        Me.relationFK_SigninSignListSubTitles_0 = New Global.System.Data.DataRelation("FK_SigninSignListSubTitles_0", New Global.System.Data.DataColumn() {Me.tableDictionary.IDDictionaryColumn}, New Global.System.Data.DataColumn() {Me.tableSigninSignListSubTitles.IDDictionaryColumn}, false)
        Me.Relations.Add(Me.relationFK_SigninSignListSubTitles_0)
        Me.relationFK_SigninSignListSubTitles_1 = New Global.System.Data.DataRelation("FK_SigninSignListSubTitles_1", New Global.System.Data.DataColumn() {Me.tableSignListSubTitles.IDSignListSubTitlesColumn}, New Global.System.Data.DataColumn() {Me.tableSigninSignListSubTitles.IDSignListSubTitleColumn}, false)
        Me.Relations.Add(Me.relationFK_SigninSignListSubTitles_1)
        Me.relationFK_SignListSubTitles_0 = New Global.System.Data.DataRelation("FK_SignListSubTitles_0", New Global.System.Data.DataColumn() {Me.tableSignList.IDSignListColumn}, New Global.System.Data.DataColumn() {Me.tableSignListSubTitles.IDSignListColumn}, false)
        Me.Relations.Add(Me.relationFK_SignListSubTitles_0)
        Me.relationFK_SignSymbols_0 = New Global.System.Data.DataRelation("FK_SignSymbols_0", New Global.System.Data.DataColumn() {Me.tableFrame.IDFrameColumn}, New Global.System.Data.DataColumn() {Me.tableSignSymbols.IDFrameColumn}, false)
        Me.Relations.Add(Me.relationFK_SignSymbols_0)
        Me.relationFK_SignSequence_0 = New Global.System.Data.DataRelation("FK_SignSequence_0", New Global.System.Data.DataColumn() {Me.tableFrame.IDFrameColumn}, New Global.System.Data.DataColumn() {Me.tableSignSequence.IDFrameColumn}, false)
        Me.Relations.Add(Me.relationFK_SignSequence_0)
        Me.relationDictionary_Frame = New Global.System.Data.DataRelation("Dictionary_Frame", New Global.System.Data.DataColumn() {Me.tableDictionary.IDDictionaryColumn}, New Global.System.Data.DataColumn() {Me.tableFrame.IDDictionaryColumn}, false)
        Me.Relations.Add(Me.relationDictionary_Frame)
        Me.relationDictionary_PuddleText = New Global.System.Data.DataRelation("Dictionary_PuddleText", New Global.System.Data.DataColumn() {Me.tableDictionary.IDDictionaryColumn}, New Global.System.Data.DataColumn() {Me.tablePuddleText.IDDictionaryColumn}, false)
        Me.Relations.Add(Me.relationDictionary_PuddleText)
        Me.relationFK_DictionaryGloss_02 = New Global.System.Data.DataRelation("FK_DictionaryGloss_02", New Global.System.Data.DataColumn() {Me.tableDictionary.IDDictionaryColumn}, New Global.System.Data.DataColumn() {Me.tableSignsbyGlossesUnilingual.IDDictionaryColumn}, false)
        Me.Relations.Add(Me.relationFK_DictionaryGloss_02)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDictionary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDictionaryGloss() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFrame() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSigninSignListSubTitles() As Boolean
        Return false
    End Function
        
End Class
