' Defines part of the typed DictionaryDataSet: two in-memory tables, SignListSubTitles and
' SignSequence, each with typed column fields, row creation, primary-key lookup and typed change
' events. Columns are built and added by InitClass, and InitVars binds the column fields by name.
' InitVars must run again after Clone or deserialization, because those paths rebuild columns
' without InitClass. The typed Add methods fill an Object array in column order and copy the
' parent row's first column into the foreign-key slot. Each OnRow override runs the base handler
' first and then raises its typed event only when a handler is attached.
Option Strict Off
Option Explicit On

Partial Public Class DictionaryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SignListSubTitlesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SignListSubTitlesRow)
        
        ''' <summary>
        ''' Builds a row from explicit values and adds it to the table in one step, so the caller
        ''' must supply IDSignListSubTitles. This table's key column does not auto-increment. A
        ''' Nothing parent leaves IDSignList unset, so the row can stand without a SignList parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSignListSubTitlesRow(ByVal IDSignListSubTitles As Long, ByVal parentSignListRowByFK_SignListSubTitles_0 As SignListRow, ByVal SubTitleName As String, ByVal MissingSigns As String, ByVal Rank As Integer, ByVal GUID As Global.System.Guid, ByVal LastModified As Date) As SignListSubTitlesRow
            Dim rowSignListSubTitlesRow As SignListSubTitlesRow = CType(Me.NewRow,SignListSubTitlesRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' by position: ID, IDSignList, SubTitleName, MissingSigns, Rank, GUID, LastModified.
            ' Slot 1 starts as Nothing and is filled only when a parent is given.
            Dim columnValuesArray() As Object = New Object() {IDSignListSubTitles, Nothing, SubTitleName, MissingSigns, Rank, GUID, LastModified}
            If (Not (parentSignListRowByFK_SignListSubTitles_0) Is Nothing) Then
                ' Takes the parent row's first column as the foreign key. For example, a SignList
                ' row whose first column holds 42 puts 42 into IDSignList.
                columnValuesArray(1) = parentSignListRowByFK_SignListSubTitles_0(0)
            End If
            rowSignListSubTitlesRow.ItemArray = columnValuesArray
            ' Adding enforces Constraint1, so an IDSignListSubTitles already in the table raises a
            ' ConstraintException and the row is not added.
            Me.Rows.Add(rowSignListSubTitlesRow)
            Return rowSignListSubTitlesRow
        End Function
        
        ''' <summary>
        ''' Looks up the row through the primary key set by Constraint1 in InitClass, and returns
        ''' Nothing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDSignListSubTitles(ByVal IDSignListSubTitles As Long) As SignListSubTitlesRow
            Return CType(Me.Rows.Find(New Object() {IDSignListSubTitles}),SignListSubTitlesRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data. It creates the copy through
        ''' CreateInstance, so the cast to the typed table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignListSubTitlesDataTable = CType(MyBase.Clone,SignListSubTitlesDataTable)
            ' The cloned table's column fields are still empty at this point. Without this call,
            ' every typed column property on the copy would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this exact type, for example
        ''' from Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignListSubTitlesDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by looking it up by name in the existing Columns collection. A
        ''' column that is missing or renamed leaves its field as Nothing rather than raising an
        ''' error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDSignListSubTitles = MyBase.Columns("IDSignListSubTitles")
            Me.columnIDSignList = MyBase.Columns("IDSignList")
            Me.columnSubTitleName = MyBase.Columns("SubTitleName")
            Me.columnMissingSigns = MyBase.Columns("MissingSigns")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnLastModified = MyBase.Columns("LastModified")
        End Sub
        
        ''' <summary>
        ''' Creates the seven columns in the fixed order that AddSignListSubTitlesRow's value array
        ''' relies on, then sets the key constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDSignListSubTitles = New Global.System.Data.DataColumn("IDSignListSubTitles", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSignListSubTitles)
            Me.columnIDSignList = New Global.System.Data.DataColumn("IDSignList", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSignList)
            Me.columnSubTitleName = New Global.System.Data.DataColumn("SubTitleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTitleName)
            Me.columnMissingSigns = New Global.System.Data.DataColumn("MissingSigns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissingSigns)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnLastModified = New Global.System.Data.DataColumn("LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModified)
            ' The final True makes this constraint the table's primary key, and
            ' FindByIDSignListSubTitles depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDSignListSubTitles}, true))
            ' Nulls are rejected and no AutoIncrement is set, so each new row needs an ID from the
            ' caller before it can be added.
            Me.columnIDSignListSubTitles.AllowDBNull = false
            Me.columnIDSignListSubTitles.Unique = true
            ' Integer.MaxValue leaves these string columns with no practical length limit.
            Me.columnSubTitleName.MaxLength = 2147483647
            Me.columnMissingSigns.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already carries column defaults. It joins the table only
        ''' once it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSignListSubTitlesRow() As SignListSubTitlesRow
            Return CType(Me.NewRow,SignListSubTitlesRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this for every new row, which is why NewRow results can be cast to
        ''' SignListSubTitlesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignListSubTitlesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignListSubTitlesRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the hidden event field so that no event-args object is built when nobody is
            ' listening.
            If (Not (Me.SignListSubTitlesRowChangedEvent) Is Nothing) Then
                RaiseEvent SignListSubTitlesRowChanged(Me, New SignListSubTitlesRowChangeEvent(CType(e.Row,SignListSubTitlesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SignListSubTitlesRowChangingEvent) Is Nothing) Then
                RaiseEvent SignListSubTitlesRowChanging(Me, New SignListSubTitlesRowChangeEvent(CType(e.Row,SignListSubTitlesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' When this runs, the row may already be in the Deleted state. Handlers reading its fields
        ''' must ask for the Original version, or the read throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SignListSubTitlesRowDeletedEvent) Is Nothing) Then
                RaiseEvent SignListSubTitlesRowDeleted(Me, New SignListSubTitlesRowChangeEvent(CType(e.Row,SignListSubTitlesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SignListSubTitlesRowDeletingEvent) Is Nothing) Then
                RaiseEvent SignListSubTitlesRowDeleting(Me, New SignListSubTitlesRowChangeEvent(CType(e.Row,SignListSubTitlesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright, which acts like Delete followed by AcceptChanges.
        ''' The removal is therefore not kept as a pending deletion, unlike calling Delete on the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSignListSubTitlesRow(ByVal row As SignListSubTitlesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML schema type for this table when it is serialized as XML. It also makes
        ''' sure the set xs holds the dataset's schema, adding it only when no matching copy is
        ''' already registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DictionaryDataSet = New DictionaryDataSet()
            ' The first wildcard admits any number of elements from the XML Schema namespace, from
            ' zero up to Decimal.MaxValue, which stands in for an unbounded count.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard admits elements from the diffgram namespace, at least one of
            ' them, so row data and change state can travel in diffgram form.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the dataset namespace and the table type name, so a
            ' reader can map the XML back to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SignListSubTitlesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schemas with the same target namespace as the dataset's are candidates for a
            ' duplicate, and only they are compared.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the dataset schema once into s1, then serializes each candidate
                    ' into s2 and compares the two streams.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate is written into an empty stream and its
                        ' length can be compared directly.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length check rules out a candidate cheaply. For example, with s1 at
                        ' 1200 bytes and a candidate at 1180, the bytes are never read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ. The loop has no body.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan leaves s1 at its end, the schema is treated as already
                            ' present and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent, so the dataset schema
            ' is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SignSequenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of SignSequenceRow)
        
        ''' <summary>
        ''' Holds the column for IDSignSequence. Every column field is set by InitClass or InitVars
        ''' and read through the matching Column property.
        ''' </summary>
        Private columnIDSignSequence As Global.System.Data.DataColumn
        
        Private columnIDFrame As Global.System.Data.DataColumn
        
        Private columncode As Global.System.Data.DataColumn
        
        Private columnrank As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then builds the columns inside BeginInit and EndInit, so the
        ''' constraints are applied together once the initialization ends.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SignSequence"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns. Columns are
        ''' expected to be added and bound later through InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing here. Each setting is copied only when it differs
            ' from the dataset's, so otherwise the table keeps inheriting the dataset value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the dataset holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data. The base constructor rebuilds the columns, but
        ''' the typed fields are still empty at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the column fields to the deserialized columns, without which the Column
            ' properties would return Nothing.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDSignSequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSignSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDFrameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFrame
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrank
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. Browsable(False) hides it from designer property
        ''' lists.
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
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SignSequenceRow
            Get
                Return CType(Me.Rows(index),SignSequenceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised from the OnRow overrides below, after the matching untyped
        ''' DataTable events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignSequenceRowChanging As SignSequenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignSequenceRowChanged As SignSequenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignSequenceRowDeleting As SignSequenceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignSequenceRowDeleted As SignSequenceRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewSignSequenceRow on this table. A row that already belongs to
        ''' another table is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSignSequenceRow(ByVal row As SignSequenceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a row whose ID comes from the column's auto-increment and whose IDFrame is the
        ''' parent FrameRow's first column. A Nothing parent leaves IDFrame unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSignSequenceRow(ByVal parentFrameRowByFK_SignSequence_0 As FrameRow, ByVal code As Integer, ByVal rank As Integer) As SignSequenceRow
            Dim rowSignSequenceRow As SignSequenceRow = CType(Me.NewRow,SignSequenceRow)
            ' Nothing in slot 0 keeps the auto-increment value that NewRow already assigned. Slot
            ' 1 stays Nothing unless a parent is given.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, code, rank}
            If (Not (parentFrameRowByFK_SignSequence_0) Is Nothing) Then
                columnValuesArray(1) = parentFrameRowByFK_SignSequence_0(0)
            End If
            rowSignSequenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSignSequenceRow)
            Return rowSignSequenceRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key set by Constraint1, and returns Nothing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDSignSequence(ByVal IDSignSequence As Long) As SignSequenceRow
            Return CType(Me.Rows.Find(New Object() {IDSignSequence}),SignSequenceRow)
        End Function
        
        ''' <summary>
        ''' As with the other table, the copy's column fields stay empty until InitVars rebinds them
        ''' to the cloned columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignSequenceDataTable = CType(MyBase.Clone,SignSequenceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignSequenceDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its exact, case-matching name. A missing column leaves its field
        ''' as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDSignSequence = MyBase.Columns("IDSignSequence")
            Me.columnIDFrame = MyBase.Columns("IDFrame")
            Me.columncode = MyBase.Columns("code")
            Me.columnrank = MyBase.Columns("rank")
        End Sub
        
        ''' <summary>
        ''' Creates the four columns in the order that AddSignSequenceRow's value array depends on,
        ''' then makes IDSignSequence the auto-numbered primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDSignSequence = New Global.System.Data.DataColumn("IDSignSequence", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSignSequence)
            Me.columnIDFrame = New Global.System.Data.DataColumn("IDFrame", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFrame)
            Me.columncode = New Global.System.Data.DataColumn("code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode)
            Me.columnrank = New Global.System.Data.DataColumn("rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrank)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDSignSequence}, true))
            ' With a seed and step of -1, rows added locally get IDs -1, -2, -3 and so on. These
            ' never collide with the non-negative keys loaded into the table.
            Me.columnIDSignSequence.AutoIncrement = true
            Me.columnIDSignSequence.AutoIncrementSeed = -1
            Me.columnIDSignSequence.AutoIncrementStep = -1
            Me.columnIDSignSequence.AllowDBNull = false
            Me.columnIDSignSequence.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSignSequenceRow() As SignSequenceRow
            Return CType(Me.NewRow,SignSequenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignSequenceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignSequenceRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event is raised with the row cast to
        ''' SignSequenceRow, only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SignSequenceRowChangedEvent) Is Nothing) Then
                RaiseEvent SignSequenceRowChanged(Me, New SignSequenceRowChangeEvent(CType(e.Row,SignSequenceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SignSequenceRowChangingEvent) Is Nothing) Then
                RaiseEvent SignSequenceRowChanging(Me, New SignSequenceRowChangeEvent(CType(e.Row,SignSequenceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed here is already marked Deleted, so handlers must read its Original
        ''' version to see its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SignSequenceRowDeletedEvent) Is Nothing) Then
                RaiseEvent SignSequenceRowDeleted(Me, New SignSequenceRowChangeEvent(CType(e.Row,SignSequenceRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
