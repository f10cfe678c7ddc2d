' Defines two strongly typed DataSet tables, one for UI culture records and one for UI group
' records, each a TypedTableBase over its own row type. Column objects are created once and cached
' in private fields so that typed accessors and add/find helpers need no name lookups; after
' cloning or deserialization, InitVars must re-read those fields by name before they are used.
' Row-change notifications from the base DataTable are passed on as typed events that carry the
' typed row and the change action. GetTypedTableSchema gives XML serialization a schema type for
' the table and adds the DataSet schema to the caller's schema set unless a byte-identical copy is
' already there. Option Strict Off lets the untyped CType casts from DataRow to the typed rows
' compile without explicit conversion checks.
Option Strict Off
Option Explicit On

Partial Public Class swsuiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UICulturesDataTable
        Inherits Global.System.Data.TypedTableBase(Of UICulturesRow)
        
        ''' <summary>
        ''' Cached IDCulture column, the table's primary key; assigned when InitClass builds the
        ''' columns and reassigned by InitVars after Clone or deserialization.
        ''' </summary>
        Private columnIDCulture As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached CultureName column; InitClass limits it to 255 characters.
        ''' </summary>
        Private columnCultureName As Global.System.Data.DataColumn
        
        Private columnCultureIdentifier As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached CultureIdentifierDec column, typed Short, so values added through
        ''' AddUICulturesRow must convert to a 16-bit integer.
        ''' </summary>
        Private columnCultureIdentifierDec As Global.System.Data.DataColumn
        
        Private columnLanguageCountryRegion As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        Private columnNeutralCulture As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached GUID column, held as a string of at most 38 characters rather than as a Guid
        ''' value.
        ''' </summary>
        Private columnGUID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached LastChange column, typed Date; it allows nulls because InitClass sets no
        ''' AllowDBNull restriction on it.
        ''' </summary>
        Private columnLastChange As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change to a row has been committed, carrying the typed
        ''' row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UICulturesRowChanged As UICulturesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted, so handlers still see its
        ''' current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UICulturesRowDeleting As UICulturesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UICulturesRowDeleted As UICulturesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewUICulturesRow; Rows.Add enforces the IDCulture key and the
        ''' non-null Enabled and NeutralCulture columns, and throws if the row already belongs to a
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUICulturesRow(ByVal row As UICulturesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call; each argument fills the column at the same position,
        ''' so the parameter order must match the order in which InitClass adds the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUICulturesRow(ByVal IDCulture As Long, ByVal CultureName As String, ByVal CultureIdentifier As String, ByVal CultureIdentifierDec As Short, ByVal LanguageCountryRegion As String, ByVal Enabled As Boolean, ByVal NeutralCulture As Boolean, ByVal GUID As String, ByVal LastChange As Date) As UICulturesRow
            ' NewRow goes through NewRowFromBuilder, which always creates a UICulturesRow, so this
            ' cast cannot fail.
            Dim rowUICulturesRow As UICulturesRow = CType(Me.NewRow,UICulturesRow)
            Dim columnValuesArray() As Object = New Object() {IDCulture, CultureName, CultureIdentifier, CultureIdentifierDec, LanguageCountryRegion, Enabled, NeutralCulture, GUID, LastChange}
            ' ItemArray assigns by position and converts each value to its column's type; a value
            ' that cannot be converted, or a string longer than a column's MaxLength, throws here
            ' before the row is added.
            rowUICulturesRow.ItemArray = columnValuesArray
            ' Constraints are checked on Add, so a duplicate IDCulture throws ConstraintException
            ' and the new row stays detached.
            Me.Rows.Add(rowUICulturesRow)
            Return rowUICulturesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDCulture(ByVal IDCulture As Long) As UICulturesRow
            ' Rows.Find searches the primary key that InitClass set on IDCulture and returns
            ' Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {IDCulture}),UICulturesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but no rows, and creates the new table through
            ' CreateInstance; the clone's column fields are empty until InitVars rebinds them.
            Dim cln As UICulturesDataTable = CType(MyBase.Clone,UICulturesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone create this typed subclass instead of a plain
            ' DataTable.
            Return New UICulturesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCulture = MyBase.Columns("IDCulture")
            Me.columnCultureName = MyBase.Columns("CultureName")
            Me.columnCultureIdentifier = MyBase.Columns("CultureIdentifier")
            Me.columnCultureIdentifierDec = MyBase.Columns("CultureIdentifierDec")
            Me.columnLanguageCountryRegion = MyBase.Columns("LanguageCountryRegion")
            Me.columnEnabled = MyBase.Columns("Enabled")
            Me.columnNeutralCulture = MyBase.Columns("NeutralCulture")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnLastChange = MyBase.Columns("LastChange")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the values array in AddUICulturesRow;
            ' reordering them here without changing that array would shift every value into the
            ' wrong column.
            Me.columnIDCulture = New Global.System.Data.DataColumn("IDCulture", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCulture)
            Me.columnCultureName = New Global.System.Data.DataColumn("CultureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureName)
            Me.columnCultureIdentifier = New Global.System.Data.DataColumn("CultureIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureIdentifier)
            Me.columnCultureIdentifierDec = New Global.System.Data.DataColumn("CultureIdentifierDec", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCultureIdentifierDec)
            Me.columnLanguageCountryRegion = New Global.System.Data.DataColumn("LanguageCountryRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageCountryRegion)
            Me.columnEnabled = New Global.System.Data.DataColumn("Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnNeutralCulture = New Global.System.Data.DataColumn("NeutralCulture", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeutralCulture)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnLastChange = New Global.System.Data.DataColumn("LastChange", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastChange)
            ' The final True makes IDCulture the primary key, which is what FindByIDCulture and
            ' Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCulture}, true))
            ' Together with the unique constraint this rejects both missing and repeated culture
            ' IDs.
            Me.columnIDCulture.AllowDBNull = false
            Me.columnIDCulture.Unique = true
            ' With MaxLength 255, assigning a longer string to CultureName raises an exception
            ' instead of truncating it.
            Me.columnCultureName.MaxLength = 255
            Me.columnCultureIdentifier.MaxLength = 255
            Me.columnLanguageCountryRegion.MaxLength = 255
            ' Enabled and NeutralCulture must hold True or False; a row that leaves them DBNull
            ' fails when it is added.
            Me.columnEnabled.AllowDBNull = false
            Me.columnNeutralCulture.AllowDBNull = false
            ' 38 characters fits a 32-digit GUID with its four hyphens and enclosing braces (32 +
            ' 4 + 2 = 38).
            Me.columnGUID.MaxLength = 38
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUICulturesRow() As UICulturesRow
            ' Returns a detached row with this table's schema; it joins the table only when passed
            ' to AddUICulturesRow.
            Return CType(Me.NewRow,UICulturesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this for every new row, which is why all rows in this table
            ' are UICulturesRow instances.
            Return New UICulturesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(UICulturesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised only if a handler is
            ' attached; UICulturesRowChangedEvent is the hidden backing field VB creates for the
            ' event.
            MyBase.OnRowChanged(e)
            If (Not (Me.UICulturesRowChangedEvent) Is Nothing) Then
                RaiseEvent UICulturesRowChanged(Me, New UICulturesRowChangeEvent(CType(e.Row,UICulturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so a handler that throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.UICulturesRowChangingEvent) Is Nothing) Then
                RaiseEvent UICulturesRowChanging(Me, New UICulturesRowChangeEvent(CType(e.Row,UICulturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, raised after the row has been marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.UICulturesRowDeletedEvent) Is Nothing) Then
                RaiseEvent UICulturesRowDeleted(Me, New UICulturesRowChangeEvent(CType(e.Row,UICulturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion; an exception from a handler stops the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.UICulturesRowDeletingEvent) Is Nothing) Then
                RaiseEvent UICulturesRowDeleting(Me, New UICulturesRowChangeEvent(CType(e.Row,UICulturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUICulturesRow(ByVal row As UICulturesRow)
            ' Rows.Remove drops the row outright rather than marking it Deleted, so the removal is
            ' not kept as a pending change in the table.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type XML serialization uses for this table: a sequence of any
            ' XSD-namespace elements followed by one diffgram element, plus two fixed attributes
            ' that identify the DataSet namespace and the table type.
            Dim [type] As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As swsuiDataSet = New swsuiDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the schema elements are optional
            ' and unbounded in number.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required exactly once and carries the table's row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fresh swsuiDataSet is created only to read its namespace and schema; it holds no
            ' data.
            attribute1.FixedValue = ds.Namespace
            [type].Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UICulturesDataTable"
            [type].Attributes.Add(attribute2)
            [type].Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas already registered for the same target namespace are compared byte for byte
            ' with this DataSet's schema before any new one is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Writes this DataSet's schema once into s1, which is then reused as the
                    ' reference for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so each candidate schema is written from an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so bytes are compared only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the end of s1 or at the
                            ' first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added to xs.
                            If (s1.Position = s1.Length) Then
                                Return [type]
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not registered or no registered schema is identical;
            ' the DataSet schema is then added to the caller's set.
            xs.Add(dsSchema)
            Return [type]
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UIGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UIGroupsRow)
        
        ''' <summary>
        ''' Sets the table name, then wraps InitClass in BeginInit and EndInit so the column and
        ''' constraint setup is applied as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UIGroups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without its columns or rows;
        ''' table.DataSet must not be Nothing, because every comparison below reads from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value, so settings inherited from the DataSet stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level default and are copied as they are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores columns and rows from the
        ''' SerializationInfo, then InitVars rebinds the cached column fields to the restored
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column, which is Nothing until InitClass or InitVars has assigned it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdUIGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdUIGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UIGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUIGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastChange
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) keeps Count out of designer property grids; the value is the number of
        ''' rows, Deleted ones included.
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
        ''' Default property, so a table can be indexed as table(i); an index outside 0 to Count - 1
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UIGroupsRow
            Get
                Return CType(Me.Rows(index),UIGroupsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a change to a UIGroups row is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIGroupsRowChanging As UIGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIGroupsRowChanged As UIGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIGroupsRowDeleting As UIGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UIGroupsRowDeleted As UIGroupsRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add enforces the table's constraints and throws if the row already belongs to a
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUIGroupsRow(ByVal row As UIGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The four values are placed by position, so the parameter order must match the column
        ''' order of the UIGroups table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUIGroupsRow(ByVal IdUIGroup As Long, ByVal UIGroup As String, ByVal GUID As String, ByVal LastChange As Date) As UIGroupsRow
            Dim rowUIGroupsRow As UIGroupsRow = CType(Me.NewRow,UIGroupsRow)
            Dim columnValuesArray() As Object = New Object() {IdUIGroup, UIGroup, GUID, LastChange}
            ' A value that cannot be converted to its column's type throws here, before the row
            ' joins the table.
            rowUIGroupsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUIGroupsRow)
            Return rowUIGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdUIGroup(ByVal IdUIGroup As Long) As UIGroupsRow
            ' Looks up the row by its IdUIGroup primary key value and returns Nothing when no row
            ' matches.
            Return CType(Me.Rows.Find(New Object() {IdUIGroup}),UIGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As with UICulturesDataTable, the clone has the schema but no rows, and its column
            ' fields are empty until InitVars runs.
            Dim cln As UIGroupsDataTable = CType(MyBase.Clone,UIGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by base operations such as Clone so that they produce a UIGroupsDataTable.
            Return New UIGroupsDataTable()
        End Function
        
    End Class
    
End Class
