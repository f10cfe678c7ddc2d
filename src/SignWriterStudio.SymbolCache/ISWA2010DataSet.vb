' Defines a strongly typed in-memory table of cached symbol records and a typed row class for the
' actionfinger table, both nested in a DataSet. The cache table keeps one private DataColumn field
' per column. InitClass creates those columns in a fixed order, and InitVars points the fields at
' the columns of an existing table by name, as Clone does after copying. AddcacheRow fills an
' object array in the same column order, and FindBysym_code looks rows up by the sym_code primary
' key. Row change and delete notifications go through the base DataTable first and are then raised
' again as typed events. The row class reads and writes values through its owning table's column
' properties, and three of its four properties turn a DBNull cast failure into a
' StrongTypingException.
Option Strict Off
Option Explicit On

Partial Public Class ISWA2010DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cacheDataTable
        Inherits Global.System.Data.TypedTableBase(Of cacheRow)
        
        ''' <summary>
        ''' Column references for this table. InitClass assigns each one when it builds the columns,
        ''' and InitVars assigns it again on a copied table. The property getters below return these
        ''' fields directly, so no name lookup happens per access.
        ''' </summary>
        Private columnsym_code As Global.System.Data.DataColumn
        
        Private columnsym_fill As Global.System.Data.DataColumn
        
        Private columnsym_rot As Global.System.Data.DataColumn
        
        Private columnsym_w As Global.System.Data.DataColumn
        
        Private columnsym_h As Global.System.Data.DataColumn
        
        Private columnsym_png As Global.System.Data.DataColumn
        
        Private columnsym_illus As Global.System.Data.DataColumn
        
        Private columnsym_id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Set from column 0 of a parent categoryRow when AddcacheRow receives one; otherwise it
        ''' keeps the column default, which is DBNull.
        ''' </summary>
        Private columnsg_cat_num As Global.System.Data.DataColumn
        
        Private columnsg_grp_num As Global.System.Data.DataColumn
        
        Private columnbs_bas_num As Global.System.Data.DataColumn
        
        Private columnbs_var_num As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Set from column 0 of a parent symbolRow when AddcacheRow receives one; otherwise it
        ''' keeps the column default, which is DBNull.
        ''' </summary>
        Private columnbs_sym_code As Global.System.Data.DataColumn
        
        Private columnbs_name As Global.System.Data.DataColumn
        
        Private columnbs_vars As Global.System.Data.DataColumn
        
        Private columnbs_fills As Global.System.Data.DataColumn
        
        Private columnbs_rots As Global.System.Data.DataColumn
        
        Private columnsg_color As Global.System.Data.DataColumn
        
        Private columnsym_bs_code As Global.System.Data.DataColumn
        
        Private columnsort_weight As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns the column object itself, not a row value; callers use it to index rows or build
        ''' expressions. It is Nothing until InitClass or InitVars has assigned the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sym_illusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsym_illus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sym_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsym_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sg_cat_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg_cat_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sg_grp_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg_grp_num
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
        Public ReadOnly Property bs_sym_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbs_sym_code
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
        Public ReadOnly Property sg_colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg_color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sym_bs_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsym_bs_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sort_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_weight
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count; Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds for rows created by this table, because NewRowFromBuilder makes each
        ''' of them a cacheRow. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As cacheRow
            Get
                Return CType(Me.Rows(index),cacheRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The overrides further down raise them after
        ''' the base class has raised its own untyped events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cacheRowChanging As cacheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cacheRowChanged As cacheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cacheRowDeleting As cacheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event cacheRowDeleted As cacheRowChangeEventHandler
        
        ''' <summary>
        ''' Takes a row made by NewcacheRow. The Rows collection rejects a row that belongs to
        ''' another table or is already added, and a repeated sym_code fails the unique constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddcacheRow(ByVal row As cacheRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcacheRow( _
                    ByVal sym_code As Integer,  _
                    ByVal sym_fill As Integer,  _
                    ByVal sym_rot As Integer,  _
                    ByVal sym_w As Integer,  _
                    ByVal sym_h As Integer,  _
                    ByVal sym_png() As Byte,  _
                    ByVal sym_illus() As Byte,  _
                    ByVal sym_id As String,  _
                    ByVal parentcategoryRowByFK_symbolgroup_11 As categoryRow,  _
                    ByVal sg_grp_num As Integer,  _
                    ByVal bs_bas_num As Integer,  _
                    ByVal bs_var_num As Integer,  _
                    ByVal parentsymbolRowByFK_basesymbol_12 As symbolRow,  _
                    ByVal bs_name As String,  _
                    ByVal bs_vars As Integer,  _
                    ByVal bs_fills As Integer,  _
                    ByVal bs_rots As Integer,  _
                    ByVal sg_color As String,  _
                    ByVal sym_bs_code As Integer,  _
                    ByVal sort_weight As String) As cacheRow
            ' NewRow returns a detached row with this table's columns. Values are then applied in
            ' one step through ItemArray, and constraints are checked when Rows.Add attaches the
            ' row.
            Dim rowcacheRow As cacheRow = CType(Me.NewRow,cacheRow)
            ' Positions must match the column order set by InitClass. Index 8 is sg_cat_num and
            ' index 12 is bs_sym_code; both start as Nothing, and a Nothing entry in ItemArray
            ' leaves that column at its default of DBNull.
            Dim columnValuesArray() As Object = New Object() {sym_code, sym_fill, sym_rot, sym_w, sym_h, sym_png, sym_illus, sym_id, Nothing, sg_grp_num, bs_bas_num, bs_var_num, Nothing, bs_name, bs_vars, bs_fills, bs_rots, sg_color, sym_bs_code, sort_weight}
            ' Only the parent's column at index 0 is copied. Example: a categoryRow whose first
            ' column holds 3 sets sg_cat_num to 3, while a Nothing parent leaves it null.
            If (Not (parentcategoryRowByFK_symbolgroup_11) Is Nothing) Then
                columnValuesArray(8) = parentcategoryRowByFK_symbolgroup_11(0)
            End If
            ' Same rule for the symbolRow parent, whose first column value goes into bs_sym_code
            ' at index 12.
            If (Not (parentsymbolRowByFK_basesymbol_12) Is Nothing) Then
                columnValuesArray(12) = parentsymbolRowByFK_basesymbol_12(0)
            End If
            rowcacheRow.ItemArray = columnValuesArray
            ' A duplicate or missing sym_code throws here, and the row stays detached.
            Me.Rows.Add(rowcacheRow)
            Return rowcacheRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key that InitClass creates on sym_code. It returns Nothing when no row
        ''' has that value, and Rows.Find throws if the table has no primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBysym_code(ByVal sym_code As Integer) As cacheRow
            Return CType(Me.Rows.Find(New Object() {sym_code}),cacheRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' points the column fields at the clone's own columns, so the typed accessors do not keep
        ''' returning the original table's column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cacheDataTable = CType(MyBase.Clone,cacheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations such as Clone call this, so copies are cacheDataTable
        ''' instances and the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cacheDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection. A name that is absent
        ''' leaves its field Nothing instead of throwing, because the string indexer returns Nothing
        ''' for an unknown name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsym_code = MyBase.Columns("sym_code")
            Me.columnsym_fill = MyBase.Columns("sym_fill")
            Me.columnsym_rot = MyBase.Columns("sym_rot")
            Me.columnsym_w = MyBase.Columns("sym_w")
            Me.columnsym_h = MyBase.Columns("sym_h")
            Me.columnsym_png = MyBase.Columns("sym_png")
            Me.columnsym_illus = MyBase.Columns("sym_illus")
            Me.columnsym_id = MyBase.Columns("sym_id")
            Me.columnsg_cat_num = MyBase.Columns("sg_cat_num")
            Me.columnsg_grp_num = MyBase.Columns("sg_grp_num")
            Me.columnbs_bas_num = MyBase.Columns("bs_bas_num")
            Me.columnbs_var_num = MyBase.Columns("bs_var_num")
            Me.columnbs_sym_code = MyBase.Columns("bs_sym_code")
            Me.columnbs_name = MyBase.Columns("bs_name")
            Me.columnbs_vars = MyBase.Columns("bs_vars")
            Me.columnbs_fills = MyBase.Columns("bs_fills")
            Me.columnbs_rots = MyBase.Columns("bs_rots")
            Me.columnsg_color = MyBase.Columns("sg_color")
            Me.columnsym_bs_code = MyBase.Columns("sym_bs_code")
            Me.columnsort_weight = MyBase.Columns("sort_weight")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch. The order of the Columns.Add calls fixes each column's
        ''' ordinal, and AddcacheRow's value array depends on that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsym_code = New Global.System.Data.DataColumn("sym_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_code)
            Me.columnsym_fill = New Global.System.Data.DataColumn("sym_fill", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_fill)
            Me.columnsym_rot = New Global.System.Data.DataColumn("sym_rot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_rot)
            Me.columnsym_w = New Global.System.Data.DataColumn("sym_w", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_w)
            Me.columnsym_h = New Global.System.Data.DataColumn("sym_h", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_h)
            Me.columnsym_png = New Global.System.Data.DataColumn("sym_png", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_png)
            Me.columnsym_illus = New Global.System.Data.DataColumn("sym_illus", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_illus)
            Me.columnsym_id = New Global.System.Data.DataColumn("sym_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_id)
            Me.columnsg_cat_num = New Global.System.Data.DataColumn("sg_cat_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsg_cat_num)
            Me.columnsg_grp_num = New Global.System.Data.DataColumn("sg_grp_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsg_grp_num)
            Me.columnbs_bas_num = New Global.System.Data.DataColumn("bs_bas_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_bas_num)
            Me.columnbs_var_num = New Global.System.Data.DataColumn("bs_var_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_var_num)
            Me.columnbs_sym_code = New Global.System.Data.DataColumn("bs_sym_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_sym_code)
            Me.columnbs_name = New Global.System.Data.DataColumn("bs_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_name)
            Me.columnbs_vars = New Global.System.Data.DataColumn("bs_vars", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_vars)
            Me.columnbs_fills = New Global.System.Data.DataColumn("bs_fills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_fills)
            Me.columnbs_rots = New Global.System.Data.DataColumn("bs_rots", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbs_rots)
            Me.columnsg_color = New Global.System.Data.DataColumn("sg_color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsg_color)
            Me.columnsym_bs_code = New Global.System.Data.DataColumn("sym_bs_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsym_bs_code)
            Me.columnsort_weight = New Global.System.Data.DataColumn("sort_weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_weight)
            ' The final argument true makes this unique constraint the table's primary key on
            ' sym_code, and FindBysym_code depends on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsym_code}, true))
            ' A null sym_code is rejected when a row is added or changed. Together with Unique,
            ' this makes AddcacheRow throw for a repeated code.
            Me.columnsym_code.AllowDBNull = false
            Me.columnsym_code.Unique = true
            ' Assigning a longer string throws. The limits are 18 characters for sym_id, 255 for
            ' bs_name and 6 for sg_color; sort_weight uses Integer.MaxValue, which is no practical
            ' limit.
            Me.columnsym_id.MaxLength = 18
            Me.columnbs_name.MaxLength = 255
            Me.columnsg_color.MaxLength = 6
            Me.columnsort_weight.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema; it joins the table only when passed to
        ''' AddcacheRow(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcacheRow() As cacheRow
            Return CType(Me.NewRow,cacheRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this hook, so each row this table creates is a cacheRow and the casts in
        ''' Item and NewcacheRow hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cacheRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cacheRow)
        End Function
        
        ''' <summary>
        ''' The base class raises its untyped RowChanged first. The typed event is raised only when
        ''' a handler is attached; cacheRowChangedEvent is the hidden delegate field created by the
        ''' Event declaration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cacheRowChangedEvent) Is Nothing) Then
                RaiseEvent cacheRowChanged(Me, New cacheRowChangeEvent(CType(e.Row,cacheRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged. Because it runs before the change is committed, an
        ''' exception thrown by a handler stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cacheRowChangingEvent) Is Nothing) Then
                RaiseEvent cacheRowChanging(Me, New cacheRowChangeEvent(CType(e.Row,cacheRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for a completed delete. The row passed on is already in the Deleted state,
        ''' so its current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cacheRowDeletedEvent) Is Nothing) Then
                RaiseEvent cacheRowDeleted(Me, New cacheRowChangeEvent(CType(e.Row,cacheRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before the row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cacheRowDeletingEvent) Is Nothing) Then
                RaiseEvent cacheRowDeleting(Me, New cacheRowChangeEvent(CType(e.Row,cacheRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which would
        ''' leave it in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovecacheRow(ByVal row As cacheRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table for serialization: a sequence of
        ''' any XML Schema content followed by one diffgram element, plus fixed namespace and
        ''' tableTypeName attributes. It also adds the dataset's schema to xs unless an identical
        ''' schema is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ISWA2010DataSet = New ISWA2010DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema part may be absent or repeated without bound, while the diffgram part
            ' that follows must appear at least once.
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
            attribute2.FixedValue = "cacheDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's full schema is what ends up in xs, not the small complex type returned
            ' to the caller.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, each one is written out
            ' and compared byte for byte with the dataset schema. A match returns without adding a
            ' duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is emptied before the next schema
                        ' is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte scan for schemas that cannot be
                        ' equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. Example: two 500-byte streams that agree
                            ' throughout leave s1.Position at 500, so they match; a difference at
                            ' byte 40 stops the scan early, and the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the loop returns early or runs to the end.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none of them was byte-identical.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class actionfingerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table. It is cast once in the constructor so each property
        ''' can reach its column objects.
        ''' </summary>
        Private tableactionfinger As actionfingerDataTable
        
        ''' <summary>
        ''' The builder supplies the owning table, which must be an actionfingerDataTable or the
        ''' cast below throws. Friend access keeps callers outside this assembly from creating rows
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableactionfinger = CType(Me.Table,actionfingerDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the properties below, this getter does not translate exceptions. A DBNull value
        ''' therefore surfaces as the plain InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDActionFinger() As Integer
            Get
                Return CType(Me(Me.tableactionfinger.IDActionFingerColumn),Integer)
            End Get
            Set
                Me(Me.tableactionfinger.IDActionFingerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActionFingerName() As String
            Get
                ' A DBNull value makes the cast throw InvalidCastException, which is rethrown as a
                ' StrongTypingException naming the column. Call IsActionFingerNameNull first to
                ' avoid the exception.
                Try 
                    Return CType(Me(Me.tableactionfinger.ActionFingerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionFingerName' in table 'actionfinger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableactionfinger.ActionFingerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDUIItem() As Integer
            Get
                ' Same DBNull-to-StrongTypingException translation as ActionFingerName.
                Try 
                    Return CType(Me(Me.tableactionfinger.IDUIItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDUIItem' in table 'actionfinger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableactionfinger.IDUIItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Order() As Integer
            Get
                ' Same DBNull translation as the other nullable properties.
                Try 
                    Return CType(Me(Me.tableactionfinger.OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Order' in table 'actionfinger' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer setter cannot store null: passing Nothing stores 0. Clearing the
                ' column needs DBNull assigned through the base row indexer.
                Me(Me.tableactionfinger.OrderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the stored value for DBNull without casting, so it does not raise the getter's
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionFingerNameNull() As Boolean
            Return Me.IsNull(Me.tableactionfinger.ActionFingerNameColumn)
        End Function
        
    End Class
    
End Class
