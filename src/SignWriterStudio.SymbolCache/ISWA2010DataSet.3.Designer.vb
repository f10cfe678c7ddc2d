Option Strict Off
Option Explicit On

Partial Public Class ISWA2010DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class actionfingerDataTable
        Inherits Global.System.Data.TypedTableBase(Of actionfingerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.actionfingerRowChangedEvent) Is Nothing) Then
                RaiseEvent actionfingerRowChanged(Me, New actionfingerRowChangeEvent(CType(e.Row,actionfingerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.actionfingerRowChangingEvent) Is Nothing) Then
                RaiseEvent actionfingerRowChanging(Me, New actionfingerRowChangeEvent(CType(e.Row,actionfingerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.actionfingerRowDeletedEvent) Is Nothing) Then
                RaiseEvent actionfingerRowDeleted(Me, New actionfingerRowChangeEvent(CType(e.Row,actionfingerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.actionfingerRowDeletingEvent) Is Nothing) Then
                RaiseEvent actionfingerRowDeleting(Me, New actionfingerRowChangeEvent(CType(e.Row,actionfingerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveactionfingerRow(ByVal row As actionfingerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ISWA2010DataSet = New ISWA2010DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "actionfingerDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class basesymbolDataTable
        Inherits Global.System.Data.TypedTableBase(Of basesymbolRow)
        
        Private columnbs_code As Global.System.Data.DataColumn
        
        Private columnbs_sym_code As Global.System.Data.DataColumn
        
        Private columnbs_sg_code As Global.System.Data.DataColumn
        
        Private columnbs_num As Global.System.Data.DataColumn
        
        Private columnbs_bas_num As Global.System.Data.DataColumn
        
        Private columnbs_var_num As Global.System.Data.DataColumn
        
        Private columnbs_vars As Global.System.Data.DataColumn
        
        Private columnbs_fills As Global.System.Data.DataColumn
        
        Private columnbs_rots As Global.System.Data.DataColumn
        
        Private columnbs_name As Global.System.Data.DataColumn
        
        Private columnUseArrowChooser As Global.System.Data.DataColumn
        
        Private columnShowWallPlane As Global.System.Data.DataColumn
        
        Private columnShowWallPlaneImage As Global.System.Data.DataColumn
        
        Private columnShowFloorPlane As Global.System.Data.DataColumn
        
        Private columnShowFloorPlaneImage As Global.System.Data.DataColumn
        
        Private columnShowFlip As Global.System.Data.DataColumn
        
        Private columnShowVP3VP7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "basesymbol"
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
        Public ReadOnly Property bs_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_sym_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_sym_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_sg_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_sg_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_bas_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_bas_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_var_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_var_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_varsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_vars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_fillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_fills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_rotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_rots
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bs_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseArrowChooserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseArrowChooser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowWallPlaneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowWallPlane
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowWallPlaneImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowWallPlaneImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowFloorPlaneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowFloorPlane
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowFloorPlaneImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowFloorPlaneImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowFlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowFlip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShowVP3VP7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowVP3VP7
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As basesymbolRow
            Get
                Return CType(Me.Rows(index),basesymbolRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event basesymbolRowChanging As basesymbolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event basesymbolRowChanged As basesymbolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event basesymbolRowDeleting As basesymbolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event basesymbolRowDeleted As basesymbolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddbasesymbolRow(ByVal row As basesymbolRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddbasesymbolRow( _
                    ByVal bs_code As Integer,  _
                    ByVal parentsymbolRowByFK_basesymbol_1 As symbolRow,  _
                    ByVal parentsymbolgroupRowByFK_basesymbol_0 As symbolgroupRow,  _
                    ByVal bs_num As Integer,  _
                    ByVal bs_bas_num As Integer,  _
                    ByVal bs_var_num As Integer,  _
                    ByVal bs_vars As Integer,  _
                    ByVal bs_fills As Integer,  _
                    ByVal bs_rots As Integer,  _
                    ByVal bs_name As String,  _
                    ByVal UseArrowChooser As Boolean,  _
                    ByVal ShowWallPlane As Boolean,  _
                    ByVal ShowWallPlaneImage As Boolean,  _
                    ByVal ShowFloorPlane As Boolean,  _
                    ByVal ShowFloorPlaneImage As Boolean,  _
                    ByVal ShowFlip As Boolean,  _
                    ByVal ShowVP3VP7 As Boolean) As basesymbolRow
            Dim rowbasesymbolRow As basesymbolRow = CType(Me.NewRow,basesymbolRow)
            Dim columnValuesArray() As Object = New Object() {bs_code, Nothing, Nothing, bs_num, bs_bas_num, bs_var_num, bs_vars, bs_fills, bs_rots, bs_name, UseArrowChooser, ShowWallPlane, ShowWallPlaneImage, ShowFloorPlane, ShowFloorPlaneImage, ShowFlip, ShowVP3VP7}
            If (Not (parentsymbolRowByFK_basesymbol_1) Is Nothing) Then
                columnValuesArray(1) = parentsymbolRowByFK_basesymbol_1(0)
            End If
            If (Not (parentsymbolgroupRowByFK_basesymbol_0) Is Nothing) Then
                columnValuesArray(2) = parentsymbolgroupRowByFK_basesymbol_0(0)
            End If
            rowbasesymbolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbasesymbolRow)
            Return rowbasesymbolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBybs_code(ByVal bs_code As Integer) As basesymbolRow
            Return CType(Me.Rows.Find(New Object() {bs_code}),basesymbolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As basesymbolDataTable = CType(MyBase.Clone,basesymbolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New basesymbolDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnbs_code = MyBase.Columns("bs_code")
            Me.columnbs_sym_code = MyBase.Columns("bs_sym_code")
            Me.columnbs_sg_code = MyBase.Columns("bs_sg_code")
            Me.columnbs_num = MyBase.Columns("bs_num")
            Me.columnbs_bas_num = MyBase.Columns("bs_bas_num")
            Me.columnbs_var_num = MyBase.Columns("bs_var_num")
            Me.columnbs_vars = MyBase.Columns("bs_vars")
            Me.columnbs_fills = MyBase.Columns("bs_fills")
            Me.columnbs_rots = MyBase.Columns("bs_rots")
            Me.columnbs_name = MyBase.Columns("bs_name")
            Me.columnUseArrowChooser = MyBase.Columns("UseArrowChooser")
            Me.columnShowWallPlane = MyBase.Columns("ShowWallPlane")
            Me.columnShowWallPlaneImage = MyBase.Columns("ShowWallPlaneImage")
            Me.columnShowFloorPlane = MyBase.Columns("ShowFloorPlane")
            Me.columnShowFloorPlaneImage = MyBase.Columns("ShowFloorPlaneImage")
            Me.columnShowFlip = MyBase.Columns("ShowFlip")
            Me.columnShowVP3VP7 = MyBase.Columns("ShowVP3VP7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnbs_code = New Global.System.Data.DataColumn("bs_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_code)
            Me.columnbs_sym_code = New Global.System.Data.DataColumn("bs_sym_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_sym_code)
            Me.columnbs_sg_code = New Global.System.Data.DataColumn("bs_sg_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_sg_code)
            Me.columnbs_num = New Global.System.Data.DataColumn("bs_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_num)
            Me.columnbs_bas_num = New Global.System.Data.DataColumn("bs_bas_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_bas_num)
            Me.columnbs_var_num = New Global.System.Data.DataColumn("bs_var_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_var_num)
            Me.columnbs_vars = New Global.System.Data.DataColumn("bs_vars", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_vars)
            Me.columnbs_fills = New Global.System.Data.DataColumn("bs_fills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_fills)
            Me.columnbs_rots = New Global.System.Data.DataColumn("bs_rots", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_rots)
            Me.columnbs_name = New Global.System.Data.DataColumn("bs_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_name)
            Me.columnUseArrowChooser = New Global.System.Data.DataColumn("UseArrowChooser", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseArrowChooser)
            Me.columnShowWallPlane = New Global.System.Data.DataColumn("ShowWallPlane", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowWallPlane)
            Me.columnShowWallPlaneImage = New Global.System.Data.DataColumn("ShowWallPlaneImage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowWallPlaneImage)
            Me.columnShowFloorPlane = New Global.System.Data.DataColumn("ShowFloorPlane", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowFloorPlane)
            Me.columnShowFloorPlaneImage = New Global.System.Data.DataColumn("ShowFloorPlaneImage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowFloorPlaneImage)
            Me.columnShowFlip = New Global.System.Data.DataColumn("ShowFlip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowFlip)
            Me.columnShowVP3VP7 = New Global.System.Data.DataColumn("ShowVP3VP7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowVP3VP7)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbs_code}, true))
            Me.columnbs_code.AllowDBNull = false
            Me.columnbs_code.Unique = true
            Me.columnbs_name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewbasesymbolRow() As basesymbolRow
            Return CType(Me.NewRow,basesymbolRow)
        End Function
        
    End Class
    
End Class
