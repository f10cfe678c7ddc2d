' Moves rows between the SQLite table basesymbol1 and the typed
' ISWA2010DataSet.basesymbol1DataTable. The connection, the data adapter with its insert, update
' and delete commands, and the single SELECT command are each built lazily on first access and
' then reused, so the Connection and Transaction setters push new values into every command. Reads
' go through Fill or GetData, which install the SELECT as the adapter's select command. Writes go
' either through the batch Update overloads, where the adapter picks a command per row state, or
' through Insert, Update and Delete, which fill parameters by index and run one statement. Update
' and Delete match every original column value, so a row changed elsewhere is left untouched.
Namespace ISWA2010DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class basesymbol1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on the first read of Adapter by InitAdapter. It holds the table mapping and the
        ''' insert, update and delete commands, which the batch Update overloads and the direct
        ''' Insert, Update and Delete methods share.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or set; InitConnection fills it from
        ''' application settings. Every command built in this class points at this one connection.
        ''' </summary>
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Holds the last value passed to the Transaction setter and stays Nothing unless a caller
        ''' assigns one; nothing here begins, commits or rolls back a transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        ''' <summary>
        ''' One-element array built by InitCommandCollection; index 0 is the SELECT that Fill and
        ''' GetData hand to the adapter.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading, so the table ends up holding
        ''' just the rows of this query.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Turns ClearBeforeFill on, so by default Fill replaces a table's contents rather than
        ''' adding to them. Like every method and property here, it is marked DebuggerNonUserCode,
        ''' so the debugger steps over it by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter and its write commands on first access, and later reads return the
        ''' same instance. Parameter values set by one Insert, Update or Delete call therefore stay
        ''' on the commands until the next call overwrites them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Reading creates the settings-based connection on first use. Setting it rewires the
        ''' adapter's write commands and every command in CommandCollection, so a connection swapped
        ''' in after the commands exist is still the one they run on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                ' The connection string setting is read here, on first use, not when the adapter
                ' is constructed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before Adapter is touched below. If the adapter does not exist yet,
                ' InitAdapter reads Connection and so builds its commands on this value rather
                ' than on a fresh settings-based connection.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' This loop also covers the SELECT command, because the adapter's SelectCommand is
                ' only ever assigned from CommandCollection(0) in this class. Reading
                ' CommandCollection also creates it if needed.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Enlists every command in the given transaction, or clears it when set to Nothing. The
        ''' setter leaves Connection alone, so pairing the transaction with the connection the
        ''' commands use is up to the caller. While the transaction keeps that connection open,
        ''' Insert, Update and Delete leave it open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                ' Reading CommandCollection and Adapter creates them if needed. A transaction set
                ' before any other use therefore builds the commands first and then enlists them.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the query commands on first read. The setters, Fill and GetData reach the SELECT
        ''' only through this property, so none of them sees an array that has not been built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Read by Fill on every call, so a change affects the next Fill. GetData ignores it
        ''' because it always loads into a new table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter in one pass: a table mapping, then the DELETE, INSERT and UPDATE
        ''' commands with their parameters. The Insert, Update and Delete methods set these
        ''' parameters by index, so adding, removing or reordering any Add call here shifts those
        ''' indexes and binds values to the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            ' The adapter names the first result set of a query "Table"; mapping that name to
            ' basesymbol1 lets Fill load it into the typed table.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "basesymbol1"
            ' Each column maps to the same name, including names with spaces such as Character
            ' Code. A rename on either side has to be repeated here, in the SQL text and in the
            ' SourceColumn values of the parameters below.
            tableMapping.ColumnMappings.Add("IDBaseSymbol", "IDBaseSymbol")
            tableMapping.ColumnMappings.Add("IDISWAGroup", "IDISWAGroup")
            tableMapping.ColumnMappings.Add("BaseName", "BaseName")
            tableMapping.ColumnMappings.Add("Character Code", "Character Code")
            tableMapping.ColumnMappings.Add("BaseSymbol", "BaseSymbol")
            tableMapping.ColumnMappings.Add("Variations", "Variations")
            tableMapping.ColumnMappings.Add("Valid Fills", "Valid Fills")
            tableMapping.ColumnMappings.Add("Valid Rotations", "Valid Rotations")
            tableMapping.ColumnMappings.Add("IDUIItem", "IDUIItem")
            ' Only this one mapping is registered, so the adapter knows of the basesymbol1 table
            ' alone.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The batch Update overloads run this command for rows in the Deleted state; the
            ' Delete method runs it directly after setting the parameters itself.
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            ' Reading Connection here may create the settings-based connection, which is why the
            ' Connection setter assigns its field before touching Adapter.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency check: the row is deleted only if its key and every other
            ' column still hold their original values. Each nullable column uses a flag because
            ' NULL = NULL is not true in SQL. Example: an original BaseName of Nothing gives
            ' @IsNull_BaseName = 1 and @Original_BaseName = NULL, so only [BaseName] IS NULL can
            ' match; an original "abc" gives flag 0, so only [BaseName] = 'abc' can match.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [basesymbol1] WHERE (([IDBaseSymbol] = @Original_IDBaseSymbol) AND (("& _ 
                "@IsNull_IDISWAGroup = 1 AND [IDISWAGroup] IS NULL) OR ([IDISWAGroup] = @Origina"& _ 
                "l_IDISWAGroup)) AND ((@IsNull_BaseName = 1 AND [BaseName] IS NULL) OR ([BaseName"& _ 
                "] = @Original_BaseName)) AND ((@IsNull_Character_Code = 1 AND [Character Code] "& _ 
                "IS NULL) OR ([Character Code] = @Original_Character_Code)) AND ((@IsNull_BaseSym"& _ 
                "bol = 1 AND [BaseSymbol] IS NULL) OR ([BaseSymbol] = @Original_BaseSymbol)) AND "& _ 
                "((@IsNull_Variations = 1 AND [Variations] IS NULL) OR ([Variations] = @Original_"& _ 
                "Variations)) AND ((@IsNull_Valid_Fills = 1 AND [Valid Fills] IS NULL) OR ([Valid"& _ 
                " Fills] = @Original_Valid_Fills)) AND ((@IsNull_Valid_Rotations = 1 AND [Valid R"& _ 
                "otations] IS NULL) OR ([Valid Rotations] = @Original_Valid_Rotations)) AND ((@Is"& _ 
                "Null_IDUIItem = 1 AND [IDUIItem] IS NULL) OR ([IDUIItem] = @Original_IDUIItem)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The key is compared without a null flag, matching the non-nullable Long that the
            ' Delete and Update methods take for it.
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDBaseSymbol"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDBaseSymbol"
            ' Original version: during a batch update, the value comes from the row as it was
            ' loaded or last accepted, not from its edited value.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDISWAGroup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDISWAGroup"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            ' During a batch update, the adapter turns this parameter into the null flag: 1 when
            ' the row's original IDISWAGroup is DBNull, 0 otherwise. The direct Delete method sets
            ' the same flags by hand.
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDISWAGroup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDISWAGroup"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' The same flag-then-value pair repeats for each remaining column. The flag is always
            ' Int32, and the value parameter takes the column's own type.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_BaseName"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "BaseName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_BaseName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Character_Code"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Character Code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Character Code binds as Int32, like the ID columns, while BaseName, BaseSymbol,
            ' Variations, Valid Fills and Valid Rotations bind as String.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Character_Code"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Character Code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_BaseSymbol"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "BaseSymbol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_BaseSymbol"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseSymbol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Variations"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Variations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Variations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Variations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Valid_Fills"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Valid Fills"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Valid_Fills"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Fills"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Valid_Rotations"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Valid Rotations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Valid_Rotations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Rotations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDUIItem"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDUIItem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' This is the last DELETE parameter, index 16; the Delete method writes indexes 0
            ' through 16 in the order these were added.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDUIItem"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDUIItem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' The batch Update overloads use this command for rows in the Added state, and Insert
            ' runs it directly. Its parameters take the row's current values, since SourceVersion
            ' is left at its default.
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' IDBaseSymbol is written explicitly, so the key must come from the caller or the row.
            ' This command has no follow-up query that reads a key back.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [basesymbol1] ([IDBaseSymbol], [IDISWAGroup], [BaseName], [Character "& _ 
                "Code], [BaseSymbol], [Variations], [Valid Fills], [Valid Rotations], [IDUIItem])"& _ 
                " VALUES (@IDBaseSymbol, @IDISWAGroup, @BaseName, @Character_Code, @BaseSymbol, @"& _ 
                "Variations, @Valid_Fills, @Valid_Rotations, @IDUIItem)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDBaseSymbol"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDBaseSymbol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDISWAGroup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDISWAGroup"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@BaseName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Character_Code"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Character Code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@BaseSymbol"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseSymbol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Variations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Variations"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Valid_Fills"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Fills"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Valid_Rotations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Rotations"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDUIItem"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDUIItem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' The batch Update overloads use this command for rows in the Modified state, and the
            ' Update methods run it directly. Parameters 0 to 8 carry the new values, and 9 to 25
            ' carry the original values for the WHERE clause.
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list can change the key itself, while the WHERE clause still matches on
            ' @Original_IDBaseSymbol and on every original column, using the same null-flag scheme
            ' as the DELETE. If another writer changed any of those columns, no row matches and
            ' the statement affects 0 rows.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [basesymbol1] SET [IDBaseSymbol] = @IDBaseSymbol, [IDISWAGroup] = @IDISWAGr"& _ 
                "oup, [BaseName] = @BaseName, [Character Code] = @Character_Code, [BaseSymbol] = "& _ 
                "@BaseSymbol, [Variations] = @Variations, [Valid Fills] = @Valid_Fills, [Valid Ro"& _ 
                "tations] = @Valid_Rotations, [IDUIItem] = @IDUIItem WHERE (([IDBaseSymbol] = @Or"& _ 
                "iginal_IDBaseSymbol) AND ((@IsNull_IDISWAGroup = 1 AND [IDISWAGroup] IS NULL) OR"& _ 
                " ([IDISWAGroup] = @Original_IDISWAGroup)) AND ((@IsNull_BaseName = 1 AND [BaseNa"& _ 
                "me] IS NULL) OR ([BaseName] = @Original_BaseName)) AND ((@IsNull_Character_Code ="& _ 
                " 1 AND [Character Code] IS NULL) OR ([Character Code] = @Original_Character_Code)"& _ 
                ") AND ((@IsNull_BaseSymbol = 1 AND [BaseSymbol] IS NULL) OR ([BaseSymbol] = @Ori"& _ 
                "ginal_BaseSymbol)) AND ((@IsNull_Variations = 1 AND [Variations] IS NULL) OR ([Variations] = @Original_Variations)) AND ((@IsNull_Valid_Fills = 1 AND [Valid Fills] IS"& _ 
                " NULL) OR ([Valid Fills] = @Original_Valid_Fills)) AND ((@IsNull_Valid_Rotations "& _ 
                "= 1 AND [Valid Rotations] IS NULL) OR ([Valid Rotations] = @Original_Valid_Rotat"& _ 
                "ions)) AND ((@IsNull_IDUIItem = 1 AND [IDUIItem] IS NULL) OR ([IDUIItem] = @Orig"& _ 
                "inal_IDUIItem)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters 0 to 8 follow the column order of the SET list and take the row's current
            ' values.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDBaseSymbol"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDBaseSymbol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDISWAGroup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDISWAGroup"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@BaseName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Character_Code"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Character Code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@BaseSymbol"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseSymbol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Variations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Variations"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Valid_Fills"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Fills"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Valid_Rotations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Rotations"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDUIItem"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDUIItem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' From here on, the parameters repeat the DELETE parameters exactly, each nine indexes
            ' higher, and read the row's original version.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDBaseSymbol"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDBaseSymbol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDISWAGroup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDISWAGroup"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDISWAGroup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDISWAGroup"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_BaseName"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "BaseName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_BaseName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Character_Code"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Character Code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Character_Code"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Character Code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_BaseSymbol"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "BaseSymbol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_BaseSymbol"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "BaseSymbol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Variations"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Variations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Variations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Variations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Valid_Fills"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Valid Fills"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Valid_Fills"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Fills"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Valid_Rotations"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "Valid Rotations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Valid_Rotations"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Valid Rotations"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDUIItem"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDUIItem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDUIItem"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDUIItem"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        ''' <summary>
        ''' Builds an unopened connection from the ISWA2010ConnectionString application setting; to
        ''' use another database, assign Connection instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ISWA2010ConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the one query this adapter offers: a SELECT of every column of basesymbol1 with
        ''' no filter or ordering. Fill and GetData therefore always load the whole table, in
        ''' whatever order SQLite returns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 makes a one-element array, whose only index is 0.
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            ' Reading Connection here is how a connection set before first use reaches the SELECT.
            Me._commandCollection(0).Connection = Me.Connection
            ' Names with spaces are bracketed, matching the column mappings in InitAdapter.
            Me._commandCollection(0).CommandText = "SELECT [IDBaseSymbol], [IDISWAGroup], [BaseName], [Character Code], [BaseSymbol], "& _ 
                "[Variations], [Valid Fills], [Valid Rotations], [IDUIItem] FROM [basesymbol1]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads every row of basesymbol1 into the given table and returns the number of rows the
        ''' adapter added or refreshed. With ClearBeforeFill False, loaded rows merge with or are
        ''' appended to the existing ones, depending on whether the table has a primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ISWA2010DataSet.basesymbol1DataTable) As Integer
            ' Reassigned on every call, so the adapter always queries with the SELECT from
            ' CommandCollection and with whatever connection and transaction that command
            ' currently has.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' Clear removes rows without marking them deleted, so a later Update issues no
                ' DELETE statements for them.
                dataTable.Clear
            End If
            ' The adapter opens the connection for the query if it is closed and closes it
            ' afterward; an already open connection stays open.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new basesymbol1DataTable holding every row, so ClearBeforeFill has no effect
        ''' here. The count from Fill is dropped; the new table's Rows.Count gives the same figure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ISWA2010DataSet.basesymbol1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ISWA2010DataSet.basesymbol1DataTable = New ISWA2010DataSet.basesymbol1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Saves every pending change in the table. For each row, the adapter runs InsertCommand,
        ''' UpdateCommand or DeleteCommand according to its RowState, and it returns the number of
        ''' rows affected. When a command affects zero rows, as the concurrency checks do after the
        ''' database row has changed, the adapter throws a DBConcurrencyException unless
        ''' ContinueUpdateOnError is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ISWA2010DataSet.basesymbol1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Works like the table overload but saves the dataset's basesymbol1 table; other tables in
        ''' the dataset are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ISWA2010DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "basesymbol1")
        End Function
        
        ''' <summary>
        ''' Saves one row by wrapping it in a one-element array. The parameters read the row's
        ''' columns through the names mapped in InitAdapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves only the given rows, choosing a command for each by its RowState; Unchanged rows
        ''' run no command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes directly, without a DataTable, every row whose current values equal all the
        ''' originals given. Returns the number of rows affected, which is 0 when the row is gone or
        ''' any column differs; no exception is raised in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_IDBaseSymbol As Long, ByVal Original_IDISWAGroup As Global.System.Nullable(Of Integer), ByVal Original_BaseName As String, ByVal Original_Character_Code As Global.System.Nullable(Of Integer), ByVal Original_BaseSymbol As String, ByVal Original_Variations As String, ByVal Original_Valid_Fills As String, ByVal Original_Valid_Rotations As String, ByVal Original_IDUIItem As Global.System.Nullable(Of Integer)) As Integer
            ' Index 0 is @Original_IDBaseSymbol; the remaining flag and value pairs follow the
            ' order in which InitAdapter added them.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDBaseSymbol,Long)
            ' A nullable argument sets the null flag: a value gives flag 0 plus the value, and
            ' Nothing gives flag 1 plus DBNull. For example, Original_IDISWAGroup = 7 sets index 1
            ' to 0 and index 2 to 7, so the WHERE clause requires [IDISWAGroup] = 7.
            If (Original_IDISWAGroup.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IDISWAGroup.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' For strings, the branches are swapped because Nothing is tested first, but the
            ' values are the same: Nothing gives flag 1 and DBNull, and any other string gives
            ' flag 0 and the string.
            If (Original_BaseName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_BaseName,String)
            End If
            If (Original_Character_Code.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Character_Code.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_BaseSymbol Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_BaseSymbol,String)
            End If
            If (Original_Variations Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Variations,String)
            End If
            If (Original_Valid_Fills Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Valid_Fills,String)
            End If
            If (Original_Valid_Rotations Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Valid_Rotations,String)
            End If
            If (Original_IDUIItem.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_IDUIItem.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' Remembers whether the connection was closed so the Finally block can restore that
            ' state; a connection the caller opened, for instance for a transaction, stays open
            ' afterward.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Tests the Open bit of the state flags, so any state without that bit, such as
            ' Closed, leads to Open being called here.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' Finally runs even when the statement throws, so a connection opened here is closed
            ' again in both cases.
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row from the arguments, binding Nothing or a missing nullable value as
        ''' DBNull, and returns the number of rows inserted. The connection is opened and restored
        ''' as in Delete, and a constraint violation reported by SQLite is thrown from
        ''' ExecuteNonQuery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal IDBaseSymbol As Long, ByVal IDISWAGroup As Global.System.Nullable(Of Integer), ByVal BaseName As String, ByVal Character_Code As Global.System.Nullable(Of Integer), ByVal BaseSymbol As String, ByVal Variations As String, ByVal Valid_Fills As String, ByVal Valid_Rotations As String, ByVal IDUIItem As Global.System.Nullable(Of Integer)) As Integer
            ' Indexes 0 to 8 follow the INSERT column order. There are no flag parameters, because
            ' inserting NULL needs no comparison.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDBaseSymbol,Long)
            ' Example: IDISWAGroup = Nothing binds DBNull at index 1, so the new row gets NULL in
            ' that column.
            If (IDISWAGroup.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(IDISWAGroup.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BaseName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(BaseName,String)
            End If
            If (Character_Code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Character_Code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BaseSymbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BaseSymbol,String)
            End If
            If (Variations Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Variations,String)
            End If
            If (Valid_Fills Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Valid_Fills,String)
            End If
            If (Valid_Rotations Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Valid_Rotations,String)
            End If
            If (IDUIItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IDUIItem.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' Uses the same open-if-needed and restore pattern as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Rewrites rows directly, matching on the original key and every original column, and may
        ''' change the key itself. Returns the number of rows affected, which is 0 when the row was
        ''' changed or removed since the originals were read; no exception is raised for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IDBaseSymbol As Long, ByVal IDISWAGroup As Global.System.Nullable(Of Integer), ByVal BaseName As String, ByVal Character_Code As Global.System.Nullable(Of Integer), ByVal BaseSymbol As String, ByVal Variations As String, ByVal Valid_Fills As String, ByVal Valid_Rotations As String, ByVal IDUIItem As Global.System.Nullable(Of Integer), ByVal Original_IDBaseSymbol As Long, ByVal Original_IDISWAGroup As Global.System.Nullable(Of Integer), ByVal Original_BaseName As String, ByVal Original_Character_Code As Global.System.Nullable(Of Integer), ByVal Original_BaseSymbol As String, ByVal Original_Variations As String, ByVal Original_Valid_Fills As String, ByVal Original_Valid_Rotations As String, ByVal Original_IDUIItem As Global.System.Nullable(Of Integer)) As Integer
            ' Indexes 0 to 8 receive the new values in SET-list order, with DBNull for Nothing.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDBaseSymbol,Long)
            If (IDISWAGroup.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IDISWAGroup.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (BaseName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(BaseName,String)
            End If
            If (Character_Code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Character_Code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BaseSymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BaseSymbol,String)
            End If
            If (Variations Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Variations,String)
            End If
            If (Valid_Fills Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Valid_Fills,String)
            End If
            If (Valid_Rotations Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Valid_Rotations,String)
            End If
            If (IDUIItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IDUIItem.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' Indexes 9 to 25 receive the originals with the same flag scheme as Delete, each nine
            ' higher than its Delete counterpart. Example: Original_Character_Code = Nothing sets
            ' index 14 to 1 and index 15 to DBNull.
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_IDBaseSymbol,Long)
            If (Original_IDISWAGroup.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_IDISWAGroup.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_BaseName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_BaseName,String)
            End If
            If (Original_Character_Code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Character_Code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_BaseSymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_BaseSymbol,String)
            End If
            If (Original_Variations Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Variations,String)
            End If
            If (Original_Valid_Fills Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Valid_Fills,String)
            End If
            If (Original_Valid_Rotations Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Valid_Rotations,String)
            End If
            If (Original_IDUIItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_IDUIItem.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            ' Uses the same open-if-needed and restore pattern as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Variant for callers that keep the key unchanged: it forwards to the full Update with
        ''' Original_IDBaseSymbol as both the new key and the original key. Example:
        ''' Original_IDBaseSymbol = 42 writes [IDBaseSymbol] = 42 WHERE [IDBaseSymbol] = 42, so only
        ''' the other columns can change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IDISWAGroup As Global.System.Nullable(Of Integer), ByVal BaseName As String, ByVal Character_Code As Global.System.Nullable(Of Integer), ByVal BaseSymbol As String, ByVal Variations As String, ByVal Valid_Fills As String, ByVal Valid_Rotations As String, ByVal IDUIItem As Global.System.Nullable(Of Integer), ByVal Original_IDBaseSymbol As Long, ByVal Original_IDISWAGroup As Global.System.Nullable(Of Integer), ByVal Original_BaseName As String, ByVal Original_Character_Code As Global.System.Nullable(Of Integer), ByVal Original_BaseSymbol As String, ByVal Original_Variations As String, ByVal Original_Valid_Fills As String, ByVal Original_Valid_Rotations As String, ByVal Original_IDUIItem As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_IDBaseSymbol, IDISWAGroup, BaseName, Character_Code, BaseSymbol, Variations, Valid_Fills, Valid_Rotations, IDUIItem, Original_IDBaseSymbol, Original_IDISWAGroup, Original_BaseName, Original_Character_Code, Original_BaseSymbol, Original_Variations, Original_Valid_Fills, Original_Valid_Rotations, Original_IDUIItem)
        End Function
    End Class
    
End Namespace
