' Wraps one table of rows, each holding a long IDPuddleText key, a long IDDictionary link and an
' EntryText string, as typed rows with typed events, and also defines DictionaryRow, a typed row
' over the Dictionary table's columns. Column fields are filled once, either by InitClass building
' the columns or by InitVars looking them up by name, and every accessor, add and find method goes
' through those fields. The table's four row events re-raise the base DataTable notifications as
' typed events, but only when a handler is attached. GetTypedTableSchema describes the table for
' XML schema export and adds the set's schema to the caller's schema set unless a matching one is
' already there. DictionaryRow getters cast stored values back to their types and turn a DBNull
' cast failure into a StrongTypingException naming the column.
Option Strict Off
Option Explicit On

Partial Public Class DictionaryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PuddleTextDataTable
        Inherits Global.System.Data.TypedTableBase(Of PuddleTextRow)
        
        ''' <summary>
        ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are set only
        ''' where they differ from the table's DataSet, so settings equal to the set's are left as
        ''' the new table's defaults. The table passed in must belong to a DataSet, because its
        ''' DataSet's settings are read here.
        ''' </summary>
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
            ' Prefix and MinimumCapacity are copied whatever their values, unlike the three
            ' settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor: the base rebuilds columns and rows from the stream, and then
        ''' the column fields must be bound to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this step the column fields stay unset after deserialization, and every
            ' typed accessor that reads them would fail.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object held in the field that InitClass or InitVars set, so it
        ''' holds Nothing until one of them has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDPuddleTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPuddleText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDDictionaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDDictionary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntryTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryText
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, which includes rows marked deleted but not yet
        ''' accepted.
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
        ''' Indexes Rows by position and casts the row; an index outside zero to Count minus one
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PuddleTextRow
            Get
                Return CType(Me.Rows(index),PuddleTextRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Four typed events mirror the DataTable row events and are raised from the On...
        ''' overrides further down, with the row already cast to PuddleTextRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuddleTextRowChanging As PuddleTextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuddleTextRowChanged As PuddleTextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuddleTextRowDeleting As PuddleTextRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuddleTextRowDeleted As PuddleTextRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewPuddleTextRow; constraints such as the unique IDPuddleText are
        ''' checked as it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPuddleTextRow(ByVal row As PuddleTextRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, and returns the added row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPuddleTextRow(ByVal IDPuddleText As Long, ByVal parentDictionaryRowByDictionary_PuddleText As DictionaryRow, ByVal EntryText As String) As PuddleTextRow
            Dim rowPuddleTextRow As PuddleTextRow = CType(Me.NewRow,PuddleTextRow)
            ' Array positions follow the column order set in InitClass: 0 is IDPuddleText, 1 is
            ' IDDictionary, 2 is EntryText.
            Dim columnValuesArray() As Object = New Object() {IDPuddleText, Nothing, EntryText}
            ' With no parent row given, slot 1 stays Nothing and no dictionary value is copied in.
            If (Not (parentDictionaryRowByDictionary_PuddleText) Is Nothing) Then
                ' Takes the parent's value at column index 0. For example, AddPuddleTextRow(7,
                ' parent, "x") stores {7, parent(0), "x"}.
                columnValuesArray(1) = parentDictionaryRowByDictionary_PuddleText(0)
            End If
            rowPuddleTextRow.ItemArray = columnValuesArray
            ' A second row with an IDPuddleText already present breaks Constraint1, so this Add
            ' throws and the row is not added.
            Me.Rows.Add(rowPuddleTextRow)
            Return rowPuddleTextRow
        End Function
        
        ''' <summary>
        ''' Looks the row up by primary key and returns Nothing when no row has that IDPuddleText.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDPuddleText(ByVal IDPuddleText As Long) As PuddleTextRow
            ' Rows.Find depends on the primary key that Constraint1 declares in InitClass.
            Return CType(Me.Rows.Find(New Object() {IDPuddleText}),PuddleTextRow)
        End Function
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PuddleTextDataTable = CType(MyBase.Clone,PuddleTextDataTable)
            ' Points the clone's column fields at its own columns. Without this they would keep no
            ' binding and its accessors would fail.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives base methods such as Clone a PuddleTextDataTable rather than a plain DataTable, so
        ''' the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PuddleTextDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column fields by name to columns that already exist. A column missing under
        ''' that name leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDPuddleText = MyBase.Columns("IDPuddleText")
            Me.columnIDDictionary = MyBase.Columns("IDDictionary")
            Me.columnEntryText = MyBase.Columns("EntryText")
        End Sub
        
        ''' <summary>
        ''' Creates the three columns in the order that AddPuddleTextRow's value array relies on,
        ''' then sets the key rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDPuddleText = New Global.System.Data.DataColumn("IDPuddleText", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPuddleText)
            Me.columnIDDictionary = New Global.System.Data.DataColumn("IDDictionary", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDictionary)
            Me.columnEntryText = New Global.System.Data.DataColumn("EntryText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryText)
            ' The True argument makes this unique constraint the table's primary key on
            ' IDPuddleText, which FindByIDPuddleText needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDPuddleText}, true))
            ' The key column rejects DBNull and duplicates, so each row holds exactly one distinct
            ' IDPuddleText.
            Me.columnIDPuddleText.AllowDBNull = false
            Me.columnIDPuddleText.Unique = true
            ' 2147483647 is Integer.MaxValue, so EntryText has no practical length limit.
            Me.columnEntryText.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, so the returned row really is a PuddleTextRow and
        ''' the cast holds. The row is detached until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPuddleTextRow() As PuddleTextRow
            Return CType(Me.NewRow,PuddleTextRow)
        End Function
        
        ''' <summary>
        ''' The factory hook through which every row of this table is created as a PuddleTextRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PuddleTextRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type, for example when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PuddleTextRow)
        End Function
        
        ''' <summary>
        ''' The base notification runs first, so plain DataTable RowChanged handlers see the change
        ''' before typed handlers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing field, so no typed event arguments are built when nobody
            ' listens.
            If (Not (Me.PuddleTextRowChangedEvent) Is Nothing) Then
                RaiseEvent PuddleTextRowChanged(Me, New PuddleTextRowChangeEvent(CType(e.Row,PuddleTextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. The base runs first, then typed handlers receive the
        ''' same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PuddleTextRowChangingEvent) Is Nothing) Then
                RaiseEvent PuddleTextRowChanging(Me, New PuddleTextRowChangeEvent(CType(e.Row,PuddleTextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted; the row passed along is in the deleted state, so
        ''' reading its current values can fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PuddleTextRowDeletedEvent) Is Nothing) Then
                RaiseEvent PuddleTextRowDeleted(Me, New PuddleTextRowChangeEvent(CType(e.Row,PuddleTextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete, while the row still holds its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PuddleTextRowDeletingEvent) Is Nothing) Then
                RaiseEvent PuddleTextRowDeleting(Me, New PuddleTextRowChangeEvent(CType(e.Row,PuddleTextRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it deleted, so no
        ''' pending delete is left to be saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePuddleTextRow(ByVal row As PuddleTextRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table and makes sure the DataSet's schema
        ''' is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh set instance supplies the namespace and schema that are compared and added
            ' below.
            Dim ds As DictionaryDataSet = New DictionaryDataSet()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' processed laxly.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is used here as an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard needs at least one element from the diffgram namespace, which
            ' carries the table's row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes name the set's namespace and the table type, so a reader can
            ' map the XML back to this table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PuddleTextDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The set's own schema, which is either found already in xs or added to it below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas under the same target namespace can match, so the byte comparison runs
            ' only when xs holds that namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams hold serialized schemas for comparison and are closed in the
                ' Finally block on every path out.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each candidate schema in xs is written to s2, which is emptied first, and
                    ' compared with s1, which holds the set's schema.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte scan is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first pair of unequal
                            ' bytes or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The scan reached the end of s1, so the schema is taken as already
                            ' present and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return above as well, so both streams are closed on every
                    ' exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, and then the set's schema is added so the
            ' returned type can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DictionaryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, stored once at construction so every property reads its column objects
        ''' without casting Table again.
        ''' </summary>
        Private tableDictionary As DictionaryDataTable
        
        ''' <summary>
        ''' Built only through the table's NewRowFromBuilder, so Table is always a
        ''' DictionaryDataTable and the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDictionary = CType(Me.Table,DictionaryDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull handling: a DBNull here surfaces as a raw
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDDictionary() As Long
            Get
                Return CType(Me(Me.tableDictionary.IDDictionaryColumn),Long)
            End Get
            Set
                Me(Me.tableDictionary.IDDictionaryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value fails the cast to Long, and the getter rethrows that as a
        ''' StrongTypingException naming the column, keeping the original as the inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDSignLanguage() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.IDSignLanguageColumn),Long)
                Catch e As Global.System.InvalidCastException
                    ' Callers wanting to avoid this exception must check the column for DBNull
                    ' before reading the property.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDSignLanguage' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.IDSignLanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isPrivate() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.isPrivateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isPrivate' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.isPrivateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bkColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.bkColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bkColor' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.bkColorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The byte array properties use the same cast-or-throw pattern and return the array object
        ''' stored in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SWriting() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.SWritingColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SWriting' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.SWritingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Photo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.PhotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Photo' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.PhotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sign() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.SignColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sign' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.SignColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three Source string properties return Nothing for DBNull instead of throwing, using
        ''' the matching Is...Null check first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SWritingSource() As String
            Get
                ' Checking for null first avoids the failed cast that the other properties turn
                ' into an exception.
                If Me.IsSWritingSourceNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDictionary.SWritingSourceColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.SWritingSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhotoSource() As String
            Get
                If Me.IsPhotoSourceNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDictionary.PhotoSourceColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.PhotoSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SignSource() As String
            Get
                If Me.IsSignSourceNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableDictionary.SignSourceColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.SignSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the column as a Guid value; DBNull throws StrongTypingException in the same way as
        ''' the numeric columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.GUIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Created and LastModified are read as Date values; a DBNull value throws
        ''' StrongTypingException rather than returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.CreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.CreatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property only stores the given value; nothing here updates it automatically
        ''' when other columns change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastModified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDictionary.LastModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModified' in table 'Dictionary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDictionary.LastModifiedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
