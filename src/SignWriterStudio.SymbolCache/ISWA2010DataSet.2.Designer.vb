Option Strict Off
Option Explicit On

Partial Public Class ISWA2010DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ISWA2010DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableactionfinger = New actionfingerDataTable()
        MyBase.Tables.Add(Me.tableactionfinger)
        Me.tablebasesymbol = New basesymbolDataTable()
        MyBase.Tables.Add(Me.tablebasesymbol)
        Me.tablebasesymbol1 = New basesymbol1DataTable()
        MyBase.Tables.Add(Me.tablebasesymbol1)
        Me.tablecategory = New categoryDataTable()
        MyBase.Tables.Add(Me.tablecategory)
        Me.tableclassification = New classificationDataTable()
        MyBase.Tables.Add(Me.tableclassification)
        Me.tablegroup = New groupDataTable()
        MyBase.Tables.Add(Me.tablegroup)
        Me.tablemultiplefinger = New multiplefingerDataTable()
        MyBase.Tables.Add(Me.tablemultiplefinger)
        Me.tablerootshape = New rootshapeDataTable()
        MyBase.Tables.Add(Me.tablerootshape)
        Me.tablerootshapegroup = New rootshapegroupDataTable()
        MyBase.Tables.Add(Me.tablerootshapegroup)
        Me.tablerootshapequick = New rootshapequickDataTable()
        MyBase.Tables.Add(Me.tablerootshapequick)
        Me.tablesymbol = New symbolDataTable()
        MyBase.Tables.Add(Me.tablesymbol)
        Me.tablesymbolgroup = New symbolgroupDataTable()
        MyBase.Tables.Add(Me.tablesymbolgroup)
        Me.tablethumbposition = New thumbpositionDataTable()
        MyBase.Tables.Add(Me.tablethumbposition)
        Me.tableversion = New versionDataTable()
        MyBase.Tables.Add(Me.tableversion)
        Me.tablecache = New cacheDataTable()
        MyBase.Tables.Add(Me.tablecache)
        Me.relationFK_basesymbol_0 = New Global.System.Data.DataRelation("FK_basesymbol_0", New Global.System.Data.DataColumn() {Me.tablesymbolgroup.sg_codeColumn}, New Global.System.Data.DataColumn() {Me.tablebasesymbol.bs_sg_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_basesymbol_0)
        Me.relationFK_basesymbol_1 = New Global.System.Data.DataRelation("FK_basesymbol_1", New Global.System.Data.DataColumn() {Me.tablesymbol.sym_codeColumn}, New Global.System.Data.DataColumn() {Me.tablebasesymbol.bs_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_basesymbol_1)
        Me.relationFK_classification_0 = New Global.System.Data.DataRelation("FK_classification_0", New Global.System.Data.DataColumn() {Me.tablethumbposition.IDThumbPositionColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.IDThumbPositionColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_0)
        Me.relationFK_classification_1 = New Global.System.Data.DataRelation("FK_classification_1", New Global.System.Data.DataColumn() {Me.tablemultiplefinger.IDMultipleFingerColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.IDMultipleFingerColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_1)
        Me.relationFK_classification_2 = New Global.System.Data.DataRelation("FK_classification_2", New Global.System.Data.DataColumn() {Me.tableactionfinger.IDActionFingerColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.IDActionFingerColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_2)
        Me.relationFK_classification_3 = New Global.System.Data.DataRelation("FK_classification_3", New Global.System.Data.DataColumn() {Me.tablerootshapequick.IDRootshapeQuickColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.IDRootShapeQuickColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_3)
        Me.relationFK_classification_4 = New Global.System.Data.DataRelation("FK_classification_4", New Global.System.Data.DataColumn() {Me.tablerootshape.IDRootshapeColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.IDRootShapeColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_4)
        Me.relationFK_classification_5 = New Global.System.Data.DataRelation("FK_classification_5", New Global.System.Data.DataColumn() {Me.tablerootshapegroup.IDRootshapeGroupColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.IDRootShapeGroupColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_5)
        Me.relationFK_classification_6 = New Global.System.Data.DataRelation("FK_classification_6", New Global.System.Data.DataColumn() {Me.tablebasesymbol.bs_codeColumn}, New Global.System.Data.DataColumn() {Me.tableclassification.class_bs_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_classification_6)
        Me.relationFK_symbol_0 = New Global.System.Data.DataRelation("FK_symbol_0", New Global.System.Data.DataColumn() {Me.tablebasesymbol.bs_codeColumn}, New Global.System.Data.DataColumn() {Me.tablesymbol.sym_bs_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_symbol_0)
        Me.relationFK_symbol_1 = New Global.System.Data.DataRelation("FK_symbol_1", New Global.System.Data.DataColumn() {Me.tablesymbolgroup.sg_codeColumn}, New Global.System.Data.DataColumn() {Me.tablesymbol.sym_sg_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_symbol_1)
        Me.relationFK_symbolgroup_0 = New Global.System.Data.DataRelation("FK_symbolgroup_0", New Global.System.Data.DataColumn() {Me.tablesymbol.sym_codeColumn}, New Global.System.Data.DataColumn() {Me.tablesymbolgroup.sg_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_symbolgroup_0)
        Me.relationFK_symbolgroup_1 = New Global.System.Data.DataRelation("FK_symbolgroup_1", New Global.System.Data.DataColumn() {Me.tablecategory.IDCategoryColumn}, New Global.System.Data.DataColumn() {Me.tablesymbolgroup.sg_cat_numColumn}, false)
        Me.Relations.Add(Me.relationFK_symbolgroup_1)
        Me.relationFK_basesymbol_11 = New Global.System.Data.DataRelation("FK_basesymbol_11", New Global.System.Data.DataColumn() {Me.tablecache.sym_codeColumn}, New Global.System.Data.DataColumn() {Me.tablebasesymbol.bs_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_basesymbol_11)
        Me.relationFK_symbolgroup_01 = New Global.System.Data.DataRelation("FK_symbolgroup_01", New Global.System.Data.DataColumn() {Me.tablecache.sym_codeColumn}, New Global.System.Data.DataColumn() {Me.tablesymbolgroup.sg_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_symbolgroup_01)
        Me.relationFK_basesymbol_12 = New Global.System.Data.DataRelation("FK_basesymbol_12", New Global.System.Data.DataColumn() {Me.tablesymbol.sym_codeColumn}, New Global.System.Data.DataColumn() {Me.tablecache.bs_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_basesymbol_12)
        Me.relationFK_symbolgroup_11 = New Global.System.Data.DataRelation("FK_symbolgroup_11", New Global.System.Data.DataColumn() {Me.tablecategory.IDCategoryColumn}, New Global.System.Data.DataColumn() {Me.tablecache.sg_cat_numColumn}, false)
        Me.Relations.Add(Me.relationFK_symbolgroup_11)
        Me.relationFK_basesymbol_13 = New Global.System.Data.DataRelation("FK_basesymbol_13", New Global.System.Data.DataColumn() {Me.tablesymbol.sym_bs_codeColumn}, New Global.System.Data.DataColumn() {Me.tablecache.bs_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_basesymbol_13)
        Me.relationFK_basesymbol_14 = New Global.System.Data.DataRelation("FK_basesymbol_14", New Global.System.Data.DataColumn() {Me.tablesymbol.sym_bs_codeColumn}, New Global.System.Data.DataColumn() {Me.tablebasesymbol.bs_sym_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_basesymbol_14)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeactionfinger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebasesymbol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebasesymbol1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeclassification() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemultiplefinger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerootshape() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerootshapegroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerootshapequick() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesymbol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesymbolgroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializethumbposition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeversion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecache() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ISWA2010DataSet = New ISWA2010DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class actionfingerDataTable
        Inherits Global.System.Data.TypedTableBase(Of actionfingerRow)
        
        Private columnIDActionFinger As Global.System.Data.DataColumn
        
        Private columnActionFingerName As Global.System.Data.DataColumn
        
        Private columnIDUIItem As Global.System.Data.DataColumn
        
        Private columnOrder As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "actionfinger"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDActionFingerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDActionFinger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionFingerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionFingerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDUIItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDUIItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As actionfingerRow
            Get
                Return CType(Me.Rows(index),actionfingerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionfingerRowChanging As actionfingerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionfingerRowChanged As actionfingerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionfingerRowDeleting As actionfingerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event actionfingerRowDeleted As actionfingerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddactionfingerRow(ByVal row As actionfingerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddactionfingerRow(ByVal IDActionFinger As Integer, ByVal ActionFingerName As String, ByVal IDUIItem As Integer, ByVal Order As Integer) As actionfingerRow
            Dim rowactionfingerRow As actionfingerRow = CType(Me.NewRow,actionfingerRow)
            Dim columnValuesArray() As Object = New Object() {IDActionFinger, ActionFingerName, IDUIItem, Order}
            rowactionfingerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowactionfingerRow)
            Return rowactionfingerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDActionFinger(ByVal IDActionFinger As Integer) As actionfingerRow
            Return CType(Me.Rows.Find(New Object() {IDActionFinger}),actionfingerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As actionfingerDataTable = CType(MyBase.Clone,actionfingerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New actionfingerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDActionFinger = MyBase.Columns("IDActionFinger")
            Me.columnActionFingerName = MyBase.Columns("ActionFingerName")
            Me.columnIDUIItem = MyBase.Columns("IDUIItem")
            Me.columnOrder = MyBase.Columns("Order")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDActionFinger = New Global.System.Data.DataColumn("IDActionFinger", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDActionFinger)
            Me.columnActionFingerName = New Global.System.Data.DataColumn("ActionFingerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionFingerName)
            Me.columnIDUIItem = New Global.System.Data.DataColumn("IDUIItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDUIItem)
            Me.columnOrder = New Global.System.Data.DataColumn("Order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDActionFinger}, true))
            Me.columnIDActionFinger.AllowDBNull = false
            Me.columnIDActionFinger.Unique = true
            Me.columnActionFingerName.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewactionfingerRow() As actionfingerRow
            Return CType(Me.NewRow,actionfingerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New actionfingerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(actionfingerRow)
        End Function
        
    End Class
    
End Class
