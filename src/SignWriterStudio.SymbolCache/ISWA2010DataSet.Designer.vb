'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ISWA2010DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ISWA2010DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableactionfinger As actionfingerDataTable
    
    Private tablebasesymbol As basesymbolDataTable
    
    Private tablebasesymbol1 As basesymbol1DataTable
    
    Private tablecategory As categoryDataTable
    
    Private tableclassification As classificationDataTable
    
    Private tablegroup As groupDataTable
    
    Private tablemultiplefinger As multiplefingerDataTable
    
    Private tablerootshape As rootshapeDataTable
    
    Private tablerootshapegroup As rootshapegroupDataTable
    
    Private tablerootshapequick As rootshapequickDataTable
    
    Private tablesymbol As symbolDataTable
    
    Private tablesymbolgroup As symbolgroupDataTable
    
    Private tablethumbposition As thumbpositionDataTable
    
    Private tableversion As versionDataTable
    
    Private tablecache As cacheDataTable
    
    Private relationFK_basesymbol_0 As Global.System.Data.DataRelation
    
    Private relationFK_basesymbol_1 As Global.System.Data.DataRelation
    
    Private relationFK_classification_0 As Global.System.Data.DataRelation
    
    Private relationFK_classification_1 As Global.System.Data.DataRelation
    
    Private relationFK_classification_2 As Global.System.Data.DataRelation
    
    Private relationFK_classification_3 As Global.System.Data.DataRelation
    
    Private relationFK_classification_4 As Global.System.Data.DataRelation
    
    Private relationFK_classification_5 As Global.System.Data.DataRelation
    
    Private relationFK_classification_6 As Global.System.Data.DataRelation
    
    Private relationFK_symbol_0 As Global.System.Data.DataRelation
    
    Private relationFK_symbol_1 As Global.System.Data.DataRelation
    
    Private relationFK_symbolgroup_0 As Global.System.Data.DataRelation
    
    Private relationFK_symbolgroup_1 As Global.System.Data.DataRelation
    
    Private relationFK_basesymbol_11 As Global.System.Data.DataRelation
    
    Private relationFK_symbolgroup_01 As Global.System.Data.DataRelation
    
    Private relationFK_basesymbol_12 As Global.System.Data.DataRelation
    
    Private relationFK_symbolgroup_11 As Global.System.Data.DataRelation
    
    Private relationFK_basesymbol_13 As Global.System.Data.DataRelation
    
    Private relationFK_basesymbol_14 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("actionfinger")) Is Nothing) Then
                MyBase.Tables.Add(New actionfingerDataTable(ds.Tables("actionfinger")))
            End If
            If (Not (ds.Tables("basesymbol")) Is Nothing) Then
                MyBase.Tables.Add(New basesymbolDataTable(ds.Tables("basesymbol")))
            End If
            If (Not (ds.Tables("basesymbol1")) Is Nothing) Then
                MyBase.Tables.Add(New basesymbol1DataTable(ds.Tables("basesymbol1")))
            End If
            If (Not (ds.Tables("category")) Is Nothing) Then
                MyBase.Tables.Add(New categoryDataTable(ds.Tables("category")))
            End If
            If (Not (ds.Tables("classification")) Is Nothing) Then
                MyBase.Tables.Add(New classificationDataTable(ds.Tables("classification")))
            End If
            If (Not (ds.Tables("group")) Is Nothing) Then
                MyBase.Tables.Add(New groupDataTable(ds.Tables("group")))
            End If
            If (Not (ds.Tables("multiplefinger")) Is Nothing) Then
                MyBase.Tables.Add(New multiplefingerDataTable(ds.Tables("multiplefinger")))
            End If
            If (Not (ds.Tables("rootshape")) Is Nothing) Then
                MyBase.Tables.Add(New rootshapeDataTable(ds.Tables("rootshape")))
            End If
            If (Not (ds.Tables("rootshapegroup")) Is Nothing) Then
                MyBase.Tables.Add(New rootshapegroupDataTable(ds.Tables("rootshapegroup")))
            End If
            If (Not (ds.Tables("rootshapequick")) Is Nothing) Then
                MyBase.Tables.Add(New rootshapequickDataTable(ds.Tables("rootshapequick")))
            End If
            If (Not (ds.Tables("symbol")) Is Nothing) Then
                MyBase.Tables.Add(New symbolDataTable(ds.Tables("symbol")))
            End If
            If (Not (ds.Tables("symbolgroup")) Is Nothing) Then
                MyBase.Tables.Add(New symbolgroupDataTable(ds.Tables("symbolgroup")))
            End If
            If (Not (ds.Tables("thumbposition")) Is Nothing) Then
                MyBase.Tables.Add(New thumbpositionDataTable(ds.Tables("thumbposition")))
            End If
            If (Not (ds.Tables("version")) Is Nothing) Then
                MyBase.Tables.Add(New versionDataTable(ds.Tables("version")))
            End If
            If (Not (ds.Tables("cache")) Is Nothing) Then
                MyBase.Tables.Add(New cacheDataTable(ds.Tables("cache")))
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
    Public ReadOnly Property actionfinger() As actionfingerDataTable
        Get
            Return Me.tableactionfinger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property basesymbol() As basesymbolDataTable
        Get
            Return Me.tablebasesymbol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property basesymbol1() As basesymbol1DataTable
        Get
            Return Me.tablebasesymbol1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property category() As categoryDataTable
        Get
            Return Me.tablecategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property classification() As classificationDataTable
        Get
            Return Me.tableclassification
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property group() As groupDataTable
        Get
            Return Me.tablegroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property multiplefinger() As multiplefingerDataTable
        Get
            Return Me.tablemultiplefinger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rootshape() As rootshapeDataTable
        Get
            Return Me.tablerootshape
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rootshapegroup() As rootshapegroupDataTable
        Get
            Return Me.tablerootshapegroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rootshapequick() As rootshapequickDataTable
        Get
            Return Me.tablerootshapequick
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property symbol() As symbolDataTable
        Get
            Return Me.tablesymbol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property symbolgroup() As symbolgroupDataTable
        Get
            Return Me.tablesymbolgroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property thumbposition() As thumbpositionDataTable
        Get
            Return Me.tablethumbposition
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property version() As versionDataTable
        Get
            Return Me.tableversion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cache() As cacheDataTable
        Get
            Return Me.tablecache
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
        Dim cln As ISWA2010DataSet = CType(MyBase.Clone,ISWA2010DataSet)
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
            If (Not (ds.Tables("actionfinger")) Is Nothing) Then
                MyBase.Tables.Add(New actionfingerDataTable(ds.Tables("actionfinger")))
            End If
            If (Not (ds.Tables("basesymbol")) Is Nothing) Then
                MyBase.Tables.Add(New basesymbolDataTable(ds.Tables("basesymbol")))
            End If
            If (Not (ds.Tables("basesymbol1")) Is Nothing) Then
                MyBase.Tables.Add(New basesymbol1DataTable(ds.Tables("basesymbol1")))
            End If
            If (Not (ds.Tables("category")) Is Nothing) Then
                MyBase.Tables.Add(New categoryDataTable(ds.Tables("category")))
            End If
            If (Not (ds.Tables("classification")) Is Nothing) Then
                MyBase.Tables.Add(New classificationDataTable(ds.Tables("classification")))
            End If
            If (Not (ds.Tables("group")) Is Nothing) Then
                MyBase.Tables.Add(New groupDataTable(ds.Tables("group")))
            End If
            If (Not (ds.Tables("multiplefinger")) Is Nothing) Then
                MyBase.Tables.Add(New multiplefingerDataTable(ds.Tables("multiplefinger")))
            End If
            If (Not (ds.Tables("rootshape")) Is Nothing) Then
                MyBase.Tables.Add(New rootshapeDataTable(ds.Tables("rootshape")))
            End If
            If (Not (ds.Tables("rootshapegroup")) Is Nothing) Then
                MyBase.Tables.Add(New rootshapegroupDataTable(ds.Tables("rootshapegroup")))
            End If
            If (Not (ds.Tables("rootshapequick")) Is Nothing) Then
                MyBase.Tables.Add(New rootshapequickDataTable(ds.Tables("rootshapequick")))
            End If
            If (Not (ds.Tables("symbol")) Is Nothing) Then
                MyBase.Tables.Add(New symbolDataTable(ds.Tables("symbol")))
            End If
            If (Not (ds.Tables("symbolgroup")) Is Nothing) Then
                MyBase.Tables.Add(New symbolgroupDataTable(ds.Tables("symbolgroup")))
            End If
            If (Not (ds.Tables("thumbposition")) Is Nothing) Then
                MyBase.Tables.Add(New thumbpositionDataTable(ds.Tables("thumbposition")))
            End If
            If (Not (ds.Tables("version")) Is Nothing) Then
                MyBase.Tables.Add(New versionDataTable(ds.Tables("version")))
            End If
            If (Not (ds.Tables("cache")) Is Nothing) Then
                MyBase.Tables.Add(New cacheDataTable(ds.Tables("cache")))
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
        Me.tableactionfinger = CType(MyBase.Tables("actionfinger"),actionfingerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableactionfinger) Is Nothing) Then
                Me.tableactionfinger.InitVars
            End If
        End If
        Me.tablebasesymbol = CType(MyBase.Tables("basesymbol"),basesymbolDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebasesymbol) Is Nothing) Then
                Me.tablebasesymbol.InitVars
            End If
        End If
        Me.tablebasesymbol1 = CType(MyBase.Tables("basesymbol1"),basesymbol1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablebasesymbol1) Is Nothing) Then
                Me.tablebasesymbol1.InitVars
            End If
        End If
        Me.tablecategory = CType(MyBase.Tables("category"),categoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategory) Is Nothing) Then
                Me.tablecategory.InitVars
            End If
        End If
        Me.tableclassification = CType(MyBase.Tables("classification"),classificationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclassification) Is Nothing) Then
                Me.tableclassification.InitVars
            End If
        End If
        Me.tablegroup = CType(MyBase.Tables("group"),groupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegroup) Is Nothing) Then
                Me.tablegroup.InitVars
            End If
        End If
        Me.tablemultiplefinger = CType(MyBase.Tables("multiplefinger"),multiplefingerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemultiplefinger) Is Nothing) Then
                Me.tablemultiplefinger.InitVars
            End If
        End If
        Me.tablerootshape = CType(MyBase.Tables("rootshape"),rootshapeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerootshape) Is Nothing) Then
                Me.tablerootshape.InitVars
            End If
        End If
        Me.tablerootshapegroup = CType(MyBase.Tables("rootshapegroup"),rootshapegroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerootshapegroup) Is Nothing) Then
                Me.tablerootshapegroup.InitVars
            End If
        End If
        Me.tablerootshapequick = CType(MyBase.Tables("rootshapequick"),rootshapequickDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerootshapequick) Is Nothing) Then
                Me.tablerootshapequick.InitVars
            End If
        End If
        Me.tablesymbol = CType(MyBase.Tables("symbol"),symbolDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesymbol) Is Nothing) Then
                Me.tablesymbol.InitVars
            End If
        End If
        Me.tablesymbolgroup = CType(MyBase.Tables("symbolgroup"),symbolgroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesymbolgroup) Is Nothing) Then
                Me.tablesymbolgroup.InitVars
            End If
        End If
        Me.tablethumbposition = CType(MyBase.Tables("thumbposition"),thumbpositionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablethumbposition) Is Nothing) Then
                Me.tablethumbposition.InitVars
            End If
        End If
        Me.tableversion = CType(MyBase.Tables("version"),versionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableversion) Is Nothing) Then
                Me.tableversion.InitVars
            End If
        End If
        Me.tablecache = CType(MyBase.Tables("cache"),cacheDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecache) Is Nothing) Then
                Me.tablecache.InitVars
            End If
        End If
        Me.relationFK_basesymbol_0 = Me.Relations("FK_basesymbol_0")
        Me.relationFK_basesymbol_1 = Me.Relations("FK_basesymbol_1")
        Me.relationFK_classification_0 = Me.Relations("FK_classification_0")
        Me.relationFK_classification_1 = Me.Relations("FK_classification_1")
        Me.relationFK_classification_2 = Me.Relations("FK_classification_2")
        Me.relationFK_classification_3 = Me.Relations("FK_classification_3")
        Me.relationFK_classification_4 = Me.Relations("FK_classification_4")
        Me.relationFK_classification_5 = Me.Relations("FK_classification_5")
        Me.relationFK_classification_6 = Me.Relations("FK_classification_6")
        Me.relationFK_symbol_0 = Me.Relations("FK_symbol_0")
        Me.relationFK_symbol_1 = Me.Relations("FK_symbol_1")
        Me.relationFK_symbolgroup_0 = Me.Relations("FK_symbolgroup_0")
        Me.relationFK_symbolgroup_1 = Me.Relations("FK_symbolgroup_1")
        Me.relationFK_basesymbol_11 = Me.Relations("FK_basesymbol_11")
        Me.relationFK_symbolgroup_01 = Me.Relations("FK_symbolgroup_01")
        Me.relationFK_basesymbol_12 = Me.Relations("FK_basesymbol_12")
        Me.relationFK_symbolgroup_11 = Me.Relations("FK_symbolgroup_11")
        Me.relationFK_basesymbol_13 = Me.Relations("FK_basesymbol_13")
        Me.relationFK_basesymbol_14 = Me.Relations("FK_basesymbol_14")
    End Sub
    
End Class
