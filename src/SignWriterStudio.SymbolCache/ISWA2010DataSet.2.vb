' Wraps rows of several tables in typed objects, so callers read and write cells as Long, Integer,
' String or Boolean instead of indexing a DataRow and casting Object values. Three of the row
' classes take their owning typed table once in the constructor, and every property and null
' helper then reaches its column through that cached table. In basesymbol1Row and categoryRow each
' optional column comes with three members: a getter that turns a failed DBNull cast into
' StrongTypingException, an IsXNull test to call first, and a SetXNull writer. Links between
' tables are followed by relation name, with child lists through ChildRelations and parent rows
' through ParentRelations, each cast to the matching row class.
Partial Public Class ISWA2010DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class basesymbolRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns the symbol rows whose linking columns point at this row, found through the child
        ''' relation named "FK_symbol_0". When the table has no relation by that name, the lookup
        ''' gives Nothing and the method returns an empty array instead of failing. Callers can
        ''' therefore loop over the result without a null check. An empty array also comes back when
        ''' the relation exists but no child row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsymbolRows() As symbolRow()
            ' The relation is looked up by its exact name on every call; if it is renamed in the
            ' schema but not here, this method quietly returns no rows.
            If (Me.Table.ChildRelations("FK_symbol_0") Is Nothing) Then
                ' An upper bound of -1 makes a zero-length array.
                Return New symbolRow(-1) {}
            Else
                ' GetChildRows hands back a DataRow array, and the CType succeeds only when that
                ' array object is itself a symbolRow array; otherwise it throws
                ' InvalidCastException.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_symbol_0")),symbolRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class basesymbol1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, set once in the constructor. Every property below reads
        ''' its column objects from here, so Me.Table is not cast again on each access.
        ''' </summary>
        Private tablebasesymbol1 As basesymbol1DataTable
        
        ''' <summary>
        ''' Callers do not create rows with New; the owning DataTable builds them through a
        ''' DataRowBuilder, which is why this constructor is Friend.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws if the builder's table is not a basesymbol1DataTable, so a
            ' basesymbol1Row can only live in that table type.
            Me.tablebasesymbol1 = CType(Me.Table,basesymbol1DataTable)
        End Sub
        
        ''' <summary>
        ''' Read as Long with no Try block: a DBNull cell makes the cast throw a bare
        ''' InvalidCastException rather than StrongTypingException. This class has no
        ''' IsIDBaseSymbolNull helper for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDBaseSymbol() As Long
            Get
                Return CType(Me(Me.tablebasesymbol1.IDBaseSymbolColumn),Long)
            End Get
            Set
                ' Writing through the DataRow indexer takes the table's normal path, so
                ' column-change events and table constraints apply. An Unchanged row becomes
                ' Modified.
                Me(Me.tablebasesymbol1.IDBaseSymbolColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Integer column: reading a DBNull cell makes the cast fail, and the Catch
        ''' rethrows that failure as StrongTypingException naming the column and table, with the
        ''' cast error kept as the inner exception. Call IsIDISWAGroupNull first whenever the value
        ''' may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDISWAGroup() As Integer
            Get
                Try 
                    ' Example: after SetIDISWAGroupNull the cell holds DBNull.Value, so this cast
                    ' throws and control moves to the Catch below.
                    Return CType(Me(Me.tablebasesymbol1.IDISWAGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated; other errors from reading the cell,
                    ' such as touching a deleted row, pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDISWAGroup' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed into the cell. This setter cannot store DBNull, which is
                ' what SetIDISWAGroupNull is for.
                Me(Me.tablebasesymbol1.IDISWAGroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull pattern for text: the VB String conversion rejects DBNull, so a missing name
        ''' surfaces as StrongTypingException, not as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseName() As String
            Get
                Try 
                    Return CType(Me(Me.tablebasesymbol1.BaseNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column as stored in the table, which is useful when
                    ' matching the error to the schema.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseName' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.BaseNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The error text calls this column 'Character Code', with a space, while the property and
        ''' its column object use an underscore in that place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Character_Code() As Integer
            Get
                Try 
                    ' A DBNull cell fails here and is reported under the column's spaced name by
                    ' the Catch that follows.
                    Return CType(Me(Me.tablebasesymbol1.Character_CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Character Code' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.Character_CodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column read as String. A DBNull cell yields StrongTypingException, so check
        ''' IsBaseSymbolNull when the text is optional.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseSymbol() As String
            Get
                Try 
                    Return CType(Me(Me.tablebasesymbol1.BaseSymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseSymbol' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.BaseSymbolColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These three text properties return the stored string whole and do not parse it; any
        ''' structure inside the text is left to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Variations() As String
            Get
                Try 
                    Return CType(Me(Me.tablebasesymbol1.VariationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variations' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.VariationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valid_Fills() As String
            Get
                Try 
                    ' A DBNull cell is reported as column 'Valid Fills', the spaced column name
                    ' rather than the property name.
                    Return CType(Me(Me.tablebasesymbol1.Valid_FillsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valid Fills' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.Valid_FillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Valid_Rotations() As String
            Get
                Try 
                    ' Like Valid_Fills, a DBNull cell here is reported under the spaced name
                    ' 'Valid Rotations'.
                    Return CType(Me(Me.tablebasesymbol1.Valid_RotationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valid Rotations' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.Valid_RotationsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IDUIItem appears on both basesymbol1Row and categoryRow. Each version reads its own
        ''' table's column through its own cached table field, so the two are independent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDUIItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebasesymbol1.IDUIItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDUIItem' in table 'basesymbol1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebasesymbol1.IDUIItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the IDISWAGroup cell holds DBNull. This is the check that lets a caller avoid
        ''' the StrongTypingException from the IDISWAGroup getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDISWAGroupNull() As Boolean
            Return Me.IsNull(Me.tablebasesymbol1.IDISWAGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDISWAGroupNull()
            ' Convert.DBNull is DBNull.Value. After this call IsIDISWAGroupNull returns True, and
            ' the getter throws until a value is set again.
            Me(Me.tablebasesymbol1.IDISWAGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseNameNull() As Boolean
            ' Checks BaseName for DBNull so callers can skip the getter's exception.
            Return Me.IsNull(Me.tablebasesymbol1.BaseNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseNameNull()
            ' Clears BaseName through the same indexer path as the setter, so the same change
            ' events and row-state update happen.
            Me(Me.tablebasesymbol1.BaseNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCharacter_CodeNull() As Boolean
            ' Test this before reading Character_Code, whose getter throws on DBNull.
            Return Me.IsNull(Me.tablebasesymbol1.Character_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCharacter_CodeNull()
            ' Stores DBNull in the 'Character Code' column. Reading Character_Code afterwards
            ' throws StrongTypingException.
            Me(Me.tablebasesymbol1.Character_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseSymbolNull() As Boolean
            ' Guards the BaseSymbol getter against DBNull.
            Return Me.IsNull(Me.tablebasesymbol1.BaseSymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseSymbolNull()
            ' After this, IsBaseSymbolNull returns True until BaseSymbol is assigned.
            Me(Me.tablebasesymbol1.BaseSymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVariationsNull() As Boolean
            ' Guards the Variations getter against DBNull.
            Return Me.IsNull(Me.tablebasesymbol1.VariationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVariationsNull()
            ' Clears Variations to DBNull through the indexer.
            Me(Me.tablebasesymbol1.VariationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValid_FillsNull() As Boolean
            ' Guards the Valid_Fills getter against DBNull.
            Return Me.IsNull(Me.tablebasesymbol1.Valid_FillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValid_FillsNull()
            ' Clears Valid_Fills to DBNull through the indexer.
            Me(Me.tablebasesymbol1.Valid_FillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValid_RotationsNull() As Boolean
            ' Guards the Valid_Rotations getter against DBNull.
            Return Me.IsNull(Me.tablebasesymbol1.Valid_RotationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValid_RotationsNull()
            ' Clears Valid_Rotations to DBNull through the indexer.
            Me(Me.tablebasesymbol1.Valid_RotationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDUIItemNull() As Boolean
            ' Checks only this table's IDUIItem column, not the one in the category table.
            Return Me.IsNull(Me.tablebasesymbol1.IDUIItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDUIItemNull()
            ' Last of the clearing helpers. Each one writes DBNull.Value through the same indexer
            ' the setters use.
            Me(Me.tablebasesymbol1.IDUIItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class categoryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this category row, set in the constructor and used by every
        ''' column accessor below.
        ''' </summary>
        Private tablecategory As categoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not a categoryDataTable.
            Me.tablecategory = CType(Me.Table,categoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDCategory() As Integer
            Get
                ' No Try block here: a DBNull cell raises a bare InvalidCastException, and this
                ' class has no IsIDCategoryNull helper.
                Return CType(Me(Me.tablecategory.IDCategoryColumn),Integer)
            End Get
            Set
                Me(Me.tablecategory.IDCategoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text column: a DBNull cell becomes StrongTypingException, so test
        ''' IsCategoryNameNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoryName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecategory.CategoryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoryName' in table 'category' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecategory.CategoryNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Integer column with the same DBNull wrapping. IsIDUIItemNull below is its
        ''' guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDUIItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecategory.IDUIItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDUIItem' in table 'category' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecategory.IDUIItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCategoryNameNull() As Boolean
            ' True when CategoryName holds DBNull.
            Return Me.IsNull(Me.tablecategory.CategoryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCategoryNameNull()
            ' Clears CategoryName to DBNull; the getter then throws until a new name is stored.
            Me(Me.tablecategory.CategoryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDUIItemNull() As Boolean
            ' True when this category's IDUIItem cell holds DBNull.
            Return Me.IsNull(Me.tablecategory.IDUIItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDUIItemNull()
            ' Clears IDUIItem to DBNull through the indexer.
            Me(Me.tablecategory.IDUIItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Child symbolgroup rows linked to this category through relation "FK_symbolgroup_1".
        ''' Returns an empty array when the relation is absent, and also when no child matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetsymbolgroupRows() As symbolgroupRow()
            If (Me.Table.ChildRelations("FK_symbolgroup_1") Is Nothing) Then
                Return New symbolgroupRow(-1) {}
            Else
                ' The cast requires the array from GetChildRows to be a symbolgroupRow array, or
                ' InvalidCastException is thrown.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_symbolgroup_1")),symbolgroupRow())
            End If
        End Function
        
        ''' <summary>
        ''' Child cache rows found through relation "FK_symbolgroup_11". That name differs from the
        ''' one in GetsymbolgroupRows only by its last digit. Each method must keep its exact
        ''' string, or it returns no rows or fails the array cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetcacheRows() As cacheRow()
            If (Me.Table.ChildRelations("FK_symbolgroup_11") Is Nothing) Then
                Return New cacheRow(-1) {}
            Else
                ' The cast to cacheRow() throws InvalidCastException unless the array from
                ' GetChildRows is a cacheRow array.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_symbolgroup_11")),cacheRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class classificationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached classificationDataTable for this row. All column and relation accessors below
        ''' read through it or through Me.Table.
        ''' </summary>
        Private tableclassification As classificationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not a classificationDataTable.
            Me.tableclassification = CType(Me.Table,classificationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property class_code() As Integer
            Get
                ' No Try block: a DBNull class_code raises a bare InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableclassification.class_codeColumn),Integer)
            End Get
            Set
                Me(Me.tableclassification.class_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional column. This class has no IsXNull helpers, so callers test DataRow.IsNull on
        ''' the column before reading, or catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property class_bs_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.class_bs_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'class_bs_code' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.class_bs_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The IDRootShapeGroup, IDRootShape and IDRootShapeQuick getters each wrap a DBNull cast
        ''' failure the same way, naming their own column in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDRootShapeGroup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IDRootShapeGroupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDRootShapeGroup' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IDRootShapeGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDRootShape() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IDRootShapeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDRootShape' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IDRootShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDRootShapeQuick() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IDRootShapeQuickColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDRootShapeQuick' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IDRootShapeQuickColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IDActionFinger, IDMultipleFinger and IDThumbPosition are read as plain Integer values.
        ''' Following a link to another table is done through the parent-row properties at the end
        ''' of the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDActionFinger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IDActionFingerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDActionFinger' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IDActionFingerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDMultipleFinger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IDMultipleFingerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDMultipleFinger' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IDMultipleFingerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDThumbPosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IDThumbPositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDThumbPosition' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IDThumbPositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag is not read as False: the cast fails and StrongTypingException is thrown.
        ''' An unset flag and a False flag can be told apart only with DataRow.IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Thumb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclassification.ThumbColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Thumb' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.ThumbColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern as Thumb. Storing False writes a real value, so the cell is no
        ''' longer DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclassification.IndexColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Index' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Middle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclassification.MiddleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Middle' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.MiddleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern; the error text names 'Ring'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ring() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclassification.RingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ring' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.RingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the Boolean flags, with the same DBNull-to-StrongTypingException rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Baby() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableclassification.BabyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Baby' in table 'classification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclassification.BabyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent thumbposition row through relation "FK_classification_0". GetParentRow gives
        ''' Nothing when no parent row has matching key values, so callers must check before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property thumbpositionRow() As thumbpositionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_classification_0")),thumbpositionRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's columns that the
                ' relation links. One of this row's column values changes as a side effect, and a
                ' parent from a table other than the relation's parent table makes the call throw.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_classification_0"))
            End Set
        End Property
        
        ''' <summary>
        ''' Parent multiplefinger row through relation "FK_classification_1". The result is Nothing
        ''' when no parent matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property multiplefingerRow() As multiplefingerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_classification_1")),multiplefingerRow)
            End Get
            Set
                ' Rewrites this row's linking columns to the given parent's key values.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_classification_1"))
            End Set
        End Property
        
        ''' <summary>
        ''' Parent actionfinger row through relation "FK_classification_2". The result is Nothing
        ''' when no parent matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property actionfingerRow() As actionfingerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_classification_2")),actionfingerRow)
            End Get
            Set
                ' Rewrites this row's linking columns for "FK_classification_2". The three parent
                ' setters touch only the columns their own relation links.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_classification_2"))
            End Set
        End Property
        
    End Class
    
End Class
