Imports System.Data.SQLite
Namespace DictionaryDataSetTableAdapters

    ''' <summary>
    ''' A component with one SQLite data adapter for the DictionaryGloss table and eight query
    ''' commands. The adapter carries the row-level insert, update and delete commands. The eleven
    ''' commands share one connection, and each is created lazily the first time it is reached. The
    ''' DataObject and designer attributes let design-time tools list the class and its tagged
    ''' methods.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code"),
     System.ComponentModel.ToolboxItem(True),
     System.ComponentModel.DataObject(True),
     System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),
     System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
    Public Class DictionaryGlossTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Holds the adapter whose insert, delete and update commands Adapter.Update and the
        ''' Delete, Insert and Update overloads use. It stays Nothing until the Adapter getter runs
        ''' InitAdapter. WithEvents allows Handles clauses to bind to the adapter's events.
        ''' </summary>
        Private WithEvents _adapter As SQLiteDataAdapter
        ''' <summary>
        ''' Holds the single connection that every command points at. It stays Nothing until the
        ''' Connection getter builds the default connection or a caller assigns one through
        ''' Connection, PublicConnection or AssignConnection.
        ''' </summary>
        Private _connection As SQLiteConnection
        ''' <summary>
        ''' Written only by the Transaction setter. AssignConnection attaches its transaction
        ''' straight to the adapter commands and never updates this field, so after AssignConnection
        ''' the Transaction getter can report a value that no longer matches those commands.
        ''' </summary>
        Private _transaction As SQLiteTransaction
        ''' <summary>
        ''' Holds the eight query commands, built together by InitCommandCollection. Each public
        ''' query method reaches its command by a fixed index, so the slot order there and the
        ''' indexes in those methods must change together.
        ''' </summary>
        Private _commandCollection() As SQLiteCommand
        ''' <summary>
        ''' Read only by Fill, FillByDictionaryEntry and FillByIDDictionayandLanguage. The GetData
        ''' methods always fill a new table and ignore it.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        'On remove it fail, so I need to reasign the connection
        Public Property PublicConnection() As SQLite.SQLiteConnection
            Get
                ' PublicConnection forwards to Connection, so assigning it also repoints every
                ' command.
                Return Connection
            End Get
            Set(value As SQLite.SQLiteConnection)
                ' Going through the Connection setter and not the field means the adapter and the
                ' command collection are built if needed, and then all eleven commands are
                ' repointed to value.
                Connection = value
            End Set
        End Property
        ''' <summary>
        ''' Points every command at the caller's connection. When a transaction is given, it is
        ''' attached only to the adapter's insert, delete and update commands. The eight commands in
        ''' CommandCollection and the Transaction property keep whatever they held, so Fill,
        ''' CheckifExists, InsertGetID and the other query methods do not take part in trans. trans
        ''' has to come from conn.
        ''' </summary>
        Public Sub AssignConnection(conn As SQLiteConnection, Optional trans As SQLiteTransaction = Nothing)
            ' Connection is set before the transaction so the three adapter commands already use
            ' conn when trans is attached to them.
            Connection = conn
            ' When trans is Nothing, the three adapter commands keep any transaction an earlier
            ' AssignConnection call or the Transaction setter attached to them. A later call
            ' without trans therefore does not detach them.
            If trans IsNot Nothing Then
                ' Adapter is read after Connection has been set. Its commands already exist and
                ' point at conn, so setting their Transaction property cannot trigger the default
                ' connection.
                Adapter.InsertCommand.Transaction = trans
                Adapter.DeleteCommand.Transaction = trans
                Adapter.UpdateCommand.Transaction = trans
            End If
            ' Rows keep their Added, Modified or Deleted state after Adapter.Update. If the caller
            ' rolls the transaction back, the same changes can be sent again. After a commit, the
            ' caller has to call AcceptChanges itself.
            Adapter.AcceptChangesDuringUpdate = False
            ' The first row that fails stops Adapter.Update with an exception instead of being
            ' skipped. This includes a row whose concurrency check matches nothing, which raises
            ' DBConcurrencyException.
            Adapter.ContinueUpdateOnError = False
        End Sub

        ''' <summary>
        ''' The constructor builds no connection, adapter or command. An instance can therefore be
        ''' created and given a connection through AssignConnection or Connection before any default
        ''' connection from the settings is created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            ' By default each Fill replaces the table's contents.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Protected Friend lets subclasses and code in the same assembly reach the adapter.
        ''' AssignConnection uses that access to set the adapter's update flags, and each Fill
        ''' method swaps its SelectCommand.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Friend ReadOnly Property Adapter() As SQLiteDataAdapter
            Get
                ' The adapter is built on first use. Building it reads Connection, which creates
                ' the default connection if none has been assigned yet.
                If (Me._adapter Is Nothing) Then
                    ' InitAdapter sets _adapter before it returns, so later reads skip this branch
                    ' and every caller shares the same adapter and command objects.
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Every command captures the connection object when it is built. Replacing the connection
        ''' afterwards reaches the commands only through this setter, which is why PublicConnection
        ''' and AssignConnection both route through it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property Connection() As SQLiteConnection
            Get
                ' The default connection is a new connection built from the settings string. It is
                ' not opened here; each call opens it on demand.
                If (Me._connection Is Nothing) Then
                    ' After this call _connection is non-Nothing, so later reads return the same
                    ' default object until the setter replaces it.
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As SQLiteConnection)
                ' _connection is stored before Adapter and CommandCollection are read. If either
                ' is built lazily inside this setter, its commands pick up the new connection and
                ' not a default one from the settings.
                Me._connection = value
                ' Reading Adapter here can run InitAdapter. InitAdapter reads Me.Connection and
                ' gets value from the field, so the three assignments below then set the same
                ' value again without harm.
                If (Me.Adapter.InsertCommand IsNot Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Me.Adapter.DeleteCommand IsNot Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Me.Adapter.UpdateCommand IsNot Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The index is an explicit counter over the whole array. The collection always has
                ' eight slots once built.
                Dim i As Integer = 0
                ' This loop reaches the query commands used by the Fill, GetData and scalar
                ' methods. Reading CommandCollection builds all eight of them first if needed.
                Do While (i < Me.CommandCollection.Length)
                    ' InitCommandCollection fills all eight slots. The check only matters if a
                    ' subclass clears a slot through CommandCollection.
                    If (Me.CommandCollection(i) IsNot Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Friend limits this property to the same assembly. It is the only member that sets a
        ''' transaction on both the query commands and the adapter commands.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Property Transaction() As SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set(value As SQLiteTransaction)
                ' Unlike AssignConnection, this also reaches the eight query commands.
                ' InitCommandCollection fills every slot, so the loop makes no null check.
                Me._transaction = value
                ' Reading CommandCollection here can build the eight commands. They pick up
                ' Connection, which creates the default connection if none was assigned, so a
                ' connection should be assigned before a transaction from it is set.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Assigning Nothing clears the transaction from every query command, and the
                    ' three checks below clear it from the adapter commands.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter is never Nothing here because its getter builds it on first use. The
                ' checks only guard the individual commands.
                If ((Me.Adapter IsNot Nothing) AndAlso (Me.Adapter.DeleteCommand IsNot Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Me.Adapter IsNot Nothing) AndAlso (Me.Adapter.InsertCommand IsNot Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Me.Adapter IsNot Nothing) AndAlso (Me.Adapter.UpdateCommand IsNot Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        ''' <summary>
        ''' Protected, so only subclasses can reach the slots. The getter is the one place the
        ''' collection is built, so no method sees a partly filled array.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected ReadOnly Property CommandCollection() As SQLiteCommand()
            Get
                ' The array is created first and its slots are filled in order, all inside
                ' InitCommandCollection, before this getter returns.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Setting this property has no side effects. It only decides whether the three Fill
        ''' methods clear the table before loading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the adapter, its table mapping and its delete, insert and update commands. The
        ''' order in which parameters are added fixes the indexes used by the Delete, Insert and
        ''' Update overloads, and Adapter.Update binds them by SourceColumn. No SelectCommand is set
        ''' here; every Fill and GetData method assigns one from CommandCollection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitAdapter()
            Me._adapter = New SQLiteDataAdapter()
            ' Without this mapping, Adapter.Update(dataSet, "DictionaryGloss") in the DataSet
            ' overload could not locate the table to send, and Fill would not tie the result
            ' columns to the typed table.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' "Table" is the name a DataAdapter gives the first result set of a Fill. This mapping
            ' routes every select result into the DictionaryGloss table's columns.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DictionaryGloss"
            ' Each source column maps to the typed table column of the same name. Mapping is by
            ' name, so slots 3 and 4, which select the columns in a different order, still fill
            ' the right columns.
            tableMapping.ColumnMappings.Add("IDDictionaryGloss", "IDDictionaryGloss")
            tableMapping.ColumnMappings.Add("IDDictionary", "IDDictionary")
            tableMapping.ColumnMappings.Add("IDCulture", "IDCulture")
            tableMapping.ColumnMappings.Add("gloss", "gloss")
            tableMapping.ColumnMappings.Add("glosses", "glosses")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Reading Me.Connection here returns the assigned connection if the Connection setter
            ' triggered this build, or creates the default one otherwise.
            Me._adapter.DeleteCommand = New SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: a row is deleted only if every column still holds the value
            ' read earlier. Each nullable column is tested twice because "col = NULL" is never
            ' true in SQL, so a NULL original can only match through the "@IsNull_x = 1 AND col IS
            ' NULL" branch. Example: an original gloss of Nothing gives @IsNull_gloss = 1 and
            ' @Original_gloss = NULL, so only rows whose gloss is NULL match. When no row matches,
            ' zero rows are affected.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DictionaryGloss] WHERE (([IDDictionaryGloss] = @Original_IDDictionaryGloss) AND ((@IsNull_IDDictionary = 1 AND [IDDictionary] IS NULL) OR ([IDDictionary] = @Original_IDDictionary)) AND ((@IsNull_IDCulture = 1 AND [IDCulture] IS NULL) OR ([IDCulture] = @Original_IDCulture)) AND ((@IsNull_gloss = 1 AND [gloss] IS NULL) OR ([gloss] = @Original_gloss)) AND ((@IsNull_glosses = 1 AND [glosses] IS NULL) OR ([glosses] = @Original_glosses)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            ' The key has no IsNull flag because it is compared only by value. The row to delete
            ' is always found by its original IDDictionaryGloss plus the four null-aware column
            ' tests.
            Dim param As SQLiteParameter = New SQLiteParameter()
            param.ParameterName = "@Original_IDDictionaryGloss"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionaryGloss"
            ' Original makes Adapter.Update read the value the row held when it was loaded or last
            ' accepted, not a pending edit. The WHERE clause therefore matches the row as it is
            ' stored.
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_IDDictionary"
            ' The IsNull flags are Int32 because they carry only 0 or 1, compared in SQL against
            ' the literal 1.
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "IDDictionary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            ' With SourceColumnNullMapping, Adapter.Update fills this flag from the row's original
            ' value: 1 when it is DBNull and 0 otherwise. That keeps the IS NULL branch of the
            ' WHERE clause in step with the row. Every @IsNull_ parameter in the delete and update
            ' commands works this way.
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_IDCulture"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "IDCulture"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDCulture"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_gloss"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "gloss"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_gloss"
            ' The string parameters on the adapter commands declare no Size, unlike the
            ' Integer.MaxValue sizes given to the gloss parameters in slots 5 to 7.
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "gloss"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_glosses"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "glosses"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_glosses"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "glosses"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Parameter order here is key, IDDictionary, IDCulture, gloss, glosses, matching
            ' indexes 0 to 4 in the Insert method.
            Me._adapter.InsertCommand = New SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' This insert writes IDDictionaryGloss explicitly, so Adapter.Update sends the key
            ' held in the DataRow. InsertGetID and InsertQuery leave the key out and let SQLite
            ' assign it.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DictionaryGloss] ([IDDictionaryGloss], [IDDictionary], [IDCulture], [gloss], [glosses]) VALUES (@IDDictionaryGloss, @IDDictionary, @IDCulture, @gloss, @glosses)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' No SourceVersion is set on the insert parameters, so Adapter.Update sends each Added
            ' row's current values.
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionaryGloss"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionaryGloss"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionary"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDCulture"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@gloss"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "gloss"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@glosses"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "glosses"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' The first five parameters carry current values for the SET list. The remaining nine
            ' carry original values for the WHERE test, in the same layout as the delete command.
            Me._adapter.UpdateCommand = New SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The WHERE clause runs the same concurrency test as the delete command and finds the
            ' row by its original key. The SET list also writes IDDictionaryGloss, so a direct
            ' call can change the key of the row it finds.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DictionaryGloss] SET [IDDictionaryGloss] = @IDDictionaryGloss, [IDDictionary] = @IDDictionary, [IDCulture] = @IDCulture, [gloss] = @gloss, [glosses] = @glosses WHERE (([IDDictionaryGloss] = @Original_IDDictionaryGloss) AND ((@IsNull_IDDictionary = 1 AND [IDDictionary] IS NULL) OR ([IDDictionary] = @Original_IDDictionary)) AND ((@IsNull_IDCulture = 1 AND [IDCulture] IS NULL) OR ([IDCulture] = @Original_IDCulture)) AND ((@IsNull_gloss = 1 AND [gloss] IS NULL) OR ([gloss] = @Original_gloss)) AND ((@IsNull_glosses = 1 AND [glosses] IS NULL) OR ([glosses] = @Original_glosses)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' Unlike the key parameter in the WHERE clause, this SET parameter reads the current
            ' key. An edited IDDictionaryGloss in a Modified row is therefore written to the
            ' database.
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionaryGloss"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionaryGloss"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionary"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDCulture"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@gloss"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "gloss"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@glosses"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "glosses"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' This is index 5, the start of the original-value block that the ten-argument Update
            ' overload fills from Original_IDDictionaryGloss onwards.
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDDictionaryGloss"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionaryGloss"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_IDDictionary"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "IDDictionary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDDictionary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_IDCulture"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "IDCulture"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDCulture"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_gloss"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "gloss"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_gloss"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "gloss"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_glosses"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "glosses"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_glosses"
            param.DbType = System.Data.DbType.String
            param.SourceColumn = "glosses"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        ''' <summary>
        ''' Builds the default connection used when no connection has been assigned before the first
        ''' access to Connection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitConnection()
            ' The connection string comes from the application settings. Every command built while
            ' this is the current connection uses it until the Connection setter replaces it.
            Me._connection = New SQLiteConnection()
            ' The connection is left unopened. The command methods open it when needed and close
            ' it again, and Adapter.Fill does the same.
            Me._connection.ConnectionString = My.MySettings.Default.test1ConnectionString
        End Sub

        ''' <summary>
        ''' Builds the eight query commands against Me.Connection. Each command keeps its parameter
        ''' objects for the life of the instance, and the public methods overwrite their values on
        ''' each call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitCommandCollection()
            ' VB array bounds are inclusive, so (7) gives eight slots, 0 to 7. The slots hold: 0
            ' full select, 1 count, 2 delete by entry, 3 select by entry, 4 select by entry and
            ' culture, 5 insert returning the rowid, 6 plain insert, 7 update by entry and
            ' culture. The methods below reach them by these indexes.
            Me._commandCollection = New SQLiteCommand(7) {}
            ' Slot 0 has no parameters. Fill and GetData use it to load every gloss row.
            Me._commandCollection(0) = New SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDDictionaryGloss], [IDDictionary], [IDCulture], [gloss], [glosses] FROM [DictionaryGloss]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' COUNT(*) always yields one row, so CheckifExists gets a number: 0 when the pair has
            ' no gloss, and never DBNull.
            Me._commandCollection(1).CommandText = "SELECT        COUNT(*) AS Expr1" & vbCrLf & "FROM            DictionaryGloss" & vbCrLf & "WHERE        (IDDictionary = @IDDictionary) AND (IDCulture = @IDCulture)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            ' The query methods set each parameter's Value directly before running the command.
            ' SourceColumn and SourceVersion on these parameters play no part in those calls.
            Dim param As SQLiteParameter = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            ' 8 is the byte width of an Int64.
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            Me._commandCollection(1).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDCulture"
            Me._commandCollection(1).Parameters.Add(param)
            ' Slot 2 takes one parameter, bound by DeletebyID to the entry whose glosses are
            ' removed.
            Me._commandCollection(2) = New SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Removes the entry's glosses in every culture, not just one.
            Me._commandCollection(2).CommandText = "DELETE FROM DictionaryGloss" & vbCrLf & "WHERE     (IDDictionary = @IDDictionary)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            ' Slot 3 lists the columns in a different order from slot 0. The name-based table
            ' mapping still places each value in its own column.
            Me._commandCollection(3) = New SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT IDCulture, IDDictionary, IDDictionaryGloss, gloss, glosses FROM DictionaryGloss WHERE (IDDictionary = @IDDictionary)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            Me._commandCollection(3).Parameters.Add(param)
            ' Slot 4 adds the culture to slot 3's filter. Its parameters are index 0 for
            ' IDDictionary and index 1 for IDCulture, the order both by-entry-and-culture methods
            ' assume.
            Me._commandCollection(4) = New SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT IDCulture, IDDictionary, IDDictionaryGloss, gloss, glosses FROM DictionaryGloss WHERE (IDDictionary = @IDDictionary) AND (IDCulture = @IDCulture)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDCulture"
            Me._commandCollection(4).Parameters.Add(param)
            ' Slot 5 leaves IDDictionaryGloss out of the column list, so SQLite assigns the new
            ' key. Its four parameters are indexes 0 to 3: IDDictionary, IDCulture, gloss and
            ' glosses.
            Me._commandCollection(5) = New SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Two statements run on one command: the INSERT, then last_insert_rowid(), which
            ' reports the rowid of the latest insert on this connection. ExecuteScalar in
            ' InsertGetID returns that value.
            Me._commandCollection(5).CommandText = "INSERT INTO DictionaryGloss" & vbCrLf & "                         (IDDictionary, IDCulture, gloss, glosses)" & vbCrLf & "VALUES        (@IDDictionary, @IDCulture, @gloss, @glosses); SELECT last_insert_rowid();"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            Me._commandCollection(5).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDCulture"
            Me._commandCollection(5).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@gloss"
            param.DbType = System.Data.DbType.String
            ' Integer.MaxValue is the largest size a parameter can declare, so the gloss text is
            ' given no length limit.
            param.Size = Integer.MaxValue
            param.SourceColumn = "gloss"
            Me._commandCollection(5).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@glosses"
            param.DbType = System.Data.DbType.String
            param.Size = Integer.MaxValue
            param.SourceColumn = "glosses"
            Me._commandCollection(5).Parameters.Add(param)
            ' Slot 6 is the same insert as slot 5 without the trailing SELECT. It runs through
            ' ExecuteNonQuery and yields only a row count.
            Me._commandCollection(6) = New SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "INSERT INTO DictionaryGloss" & vbCrLf & "                         (IDDictionary, IDCulture, gloss, glosses)" & vbCrLf & "VALUES        (@IDDictionary, @IDCulture, @gloss, @glosses)"
            Me._commandCollection(6).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            Me._commandCollection(6).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDCulture"
            Me._commandCollection(6).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@gloss"
            param.DbType = System.Data.DbType.String
            param.Size = Integer.MaxValue
            param.SourceColumn = "gloss"
            Me._commandCollection(6).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@glosses"
            param.DbType = System.Data.DbType.String
            param.Size = Integer.MaxValue
            param.SourceColumn = "glosses"
            Me._commandCollection(6).Parameters.Add(param)
            ' Slot 7 takes IDDictionary and IDCulture at indexes 0 and 1 for the WHERE clause,
            ' then gloss and glosses at indexes 2 and 3 for the SET list, which is the order
            ' UpdateQuery fills.
            Me._commandCollection(7) = New SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Changes every row with this entry and culture pair. It leaves IDDictionaryGloss
            ' alone and does not compare old values.
            Me._commandCollection(7).CommandText = "UPDATE         DictionaryGloss" & vbCrLf & "SET                     gloss = @gloss, glosses = @glosses" & vbCrLf & "WHERE           (IDDictionary = @IDDictionary) AND (IDCulture = @IDCulture)"
            Me._commandCollection(7).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDDictionary"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDCulture"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDCulture"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@gloss"
            param.DbType = System.Data.DbType.String
            param.Size = Integer.MaxValue
            param.SourceColumn = "gloss"
            Me._commandCollection(7).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@glosses"
            param.DbType = System.Data.DbType.String
            param.Size = Integer.MaxValue
            param.SourceColumn = "glosses"
            Me._commandCollection(7).Parameters.Add(param)
        End Sub

        ''' <summary>
        ''' The Fill value of DataObjectMethod, with True, marks this as the default fill method for
        ''' designers that read the attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Fill, True)>
        Public Overridable Function Fill(ByVal dataTable As DictionaryDataSet.DictionaryGlossDataTable) As Integer
            ' SelectCommand is switched on every call. Each Fill or GetData method must set it,
            ' and all its parameters, before Adapter.Fill. Parameter values otherwise stay on the
            ' shared command objects from the previous call.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' ClearBeforeFill is True from the constructor. When it is set False, Fill loads into
            ' the table without emptying it first, so earlier rows stay.
            If (Me.ClearBeforeFill = True) Then
                ' dataTable must not be Nothing. The Clear call, or Adapter.Fill when clearing is
                ' off, would fail on it.
                dataTable.Clear()
            End If
            ' Returns the number of rows loaded. Adapter.Fill opens a closed connection itself and
            ' closes it again afterwards.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' The count covers only rows loaded by this call. Rows kept because ClearBeforeFill
            ' was False are not included.
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, True)>
        Public Overridable Function GetData() As DictionaryDataSet.DictionaryGlossDataTable
            ' Slot 0 has no parameters, so nothing from an earlier by-entry call can carry over
            ' into this query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' GetData always returns a new table, so ClearBeforeFill has no effect here.
            Dim dataTable As DictionaryDataSet.DictionaryGlossDataTable = New DictionaryDataSet.DictionaryGlossDataTable()
            ' The row count from Adapter.Fill is discarded. The caller gets only the filled table.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Fill, False)>
        Public Overridable Function FillByDictionaryEntry(ByVal dataTable As DictionaryDataSet.DictionaryGlossDataTable, ByVal IDDictionary As Nullable(Of Long)) As Integer
            ' Slot 3 becomes the SelectCommand until the next Fill or GetData call replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' A missing IDDictionary binds NULL. "IDDictionary = NULL" is never true, so the
            ' result is empty rather than every row.
            If IDDictionary.HasValue Then
                ' Index 0 is the only parameter of slot 3. Example: IDDictionary = 12 binds 12 and
                ' loads every culture's gloss row for entry 12.
                Me.Adapter.SelectCommand.Parameters(0).Value = IDDictionary.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            ' With ClearBeforeFill False, rows loaded here are added to the table. A row whose
            ' primary key is already there is merged into the existing row, not duplicated, when
            ' the typed table has a primary key.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)>
        Public Overridable Function GetDataByDictionaryEntry(ByVal IDDictionary As Nullable(Of Long)) As DictionaryDataSet.DictionaryGlossDataTable
            ' Same command and binding as FillByDictionaryEntry. This variant returns a new table,
            ' so ClearBeforeFill does not apply.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If IDDictionary.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = IDDictionary.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.DictionaryGlossDataTable = New DictionaryDataSet.DictionaryGlossDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Fill, False)>
        Public Overridable Function FillByIDDictionayandLanguage(ByVal dataTable As DictionaryDataSet.DictionaryGlossDataTable, ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long)) As Integer
            ' Both parameters of slot 4 are set on every call. A value left from a previous call
            ' can never leak into the filter.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If IDDictionary.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = IDDictionary.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            ' A missing IDCulture binds NULL. The equality test then fails for every row, so the
            ' table receives no rows.
            If IDCulture.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = IDCulture.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Select, False)>
        Public Overridable Function GetDataByIDDictionayandLanguage(ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long)) As DictionaryDataSet.DictionaryGlossDataTable
            ' Example: IDDictionary = 12 and IDCulture = 3 return only the gloss rows for entry 12
            ' in culture 3, normally zero or one row.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If IDDictionary.HasValue Then
                Me.Adapter.SelectCommand.Parameters(0).Value = IDDictionary.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                Me.Adapter.SelectCommand.Parameters(1).Value = IDCulture.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.DictionaryGlossDataTable = New DictionaryDataSet.DictionaryGlossDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' The adapter's insert, update and delete commands run in row order. A concurrency
        ''' mismatch raises an exception only if AssignConnection has left ContinueUpdateOnError
        ''' False. Otherwise the adapter's settings decide.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataTable As DictionaryDataSet.DictionaryGlossDataTable) As Integer
            ' Sends each Added, Modified and Deleted row through the insert, update or delete
            ' command. Unchanged rows are skipped.
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' The named overload finds the table through the mapping and sends its changed rows the
        ''' same way as the DataTable overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataSet As DictionaryDataSet) As Integer
            ' "DictionaryGloss" must match the DataSetTable of the mapping in InitAdapter.
            Return Me.Adapter.Update(dataSet, "DictionaryGloss")
        End Function

        ''' <summary>
        ''' Returns the rows affected for this one row: 1 when its command matched, and 0 for an
        ''' Unchanged row, which is skipped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            ' The single row is wrapped in an array so the batch overload handles it. The row's
            ' RowState decides which command runs.
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' An empty array sends nothing and returns 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Overloads Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' A direct delete that bypasses the DataTable. The caller supplies the original values,
        ''' and the row is removed only if all five still match the stored row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Delete, True)>
        Public Overridable Overloads Function Delete(ByVal Original_IDDictionaryGloss As Long, ByVal Original_IDDictionary As Nullable(Of Long), ByVal Original_IDCulture As Nullable(Of Long), ByVal Original_gloss As String, ByVal Original_glosses As String) As Integer
            ' Indexes follow the order in which InitAdapter added the DeleteCommand parameters.
            ' Index 0 is the key. Then come the flag/value pairs 1–2, 3–4, 5–6 and 7–8 for
            ' IDDictionary, IDCulture, gloss and glosses. Reordering the parameters there shifts
            ' every index here.
            Me.Adapter.DeleteCommand.Parameters(0).Value = Original_IDDictionaryGloss
            ' Example: Original_IDDictionary = 12 sets index 1 to 0 and index 2 to 12, so only
            ' rows whose IDDictionary is 12 pass that test.
            If Original_IDDictionary.HasValue Then
                ' A flag of 0 means the column is compared by value. A flag of 1 with a DBNull
                ' value means only a NULL column matches.
                Me.Adapter.DeleteCommand.Parameters(1).Value = 0
                Me.Adapter.DeleteCommand.Parameters(2).Value = Original_IDDictionary.Value
            Else
                ' Example: Original_IDDictionary Nothing sets index 1 to 1 and index 2 to DBNull,
                ' so only rows whose IDDictionary is NULL pass that test.
                Me.Adapter.DeleteCommand.Parameters(1).Value = 1
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If Original_IDCulture.HasValue Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = 0
                Me.Adapter.DeleteCommand.Parameters(4).Value = Original_IDCulture.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = 1
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            End If
            ' The string arguments use Is Nothing instead of HasValue. Nothing is the only string
            ' value treated as NULL.
            If (Original_gloss Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = 1
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = 0
                Me.Adapter.DeleteCommand.Parameters(6).Value = Original_gloss
            End If
            If (Original_glosses Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = 1
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = 0
                Me.Adapter.DeleteCommand.Parameters(8).Value = Original_glosses
            End If
            ' The same open-if-needed, close-only-if-closed pattern appears in every method that
            ' runs a command directly.
            Dim returnValue As Integer
            ' Records whether the caller already had the connection open. Only a connection found
            ' Closed is closed again in Finally, so a connection the caller opened, for example
            ' one carrying a transaction, stays open after the call. Every command method below
            ' follows the same pattern.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' State is tested with a bitwise And against Open, so the connection is opened
            ' whenever its Open bit is clear.
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' Returns the number of rows deleted. A result of 0 means the row is gone or one
                ' of its columns changed since it was read.
                returnValue = Me.Adapter.DeleteCommand.ExecuteNonQuery()
            Finally
                ' The comparison is against Closed exactly. A connection found in any other
                ' non-open state is opened above but left open after the call.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Runs the adapter's insert command directly. Unlike InsertGetID and InsertQuery, the
        ''' caller must supply IDDictionaryGloss, and the method returns the rows affected, not the
        ''' key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Insert, True)>
        Public Overridable Overloads Function Insert(ByVal IDDictionaryGloss As Long, ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long), ByVal gloss As String, ByVal glosses As String) As Integer
            ' Indexes 0 to 4 follow the InitAdapter order: key, IDDictionary, IDCulture, gloss,
            ' glosses.
            Me.Adapter.InsertCommand.Parameters(0).Value = IDDictionaryGloss
            If IDDictionary.HasValue Then
                Me.Adapter.InsertCommand.Parameters(1).Value = IDDictionary.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                Me.Adapter.InsertCommand.Parameters(2).Value = IDCulture.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            ' Nothing is sent as DBNull so the column is stored as NULL. A Nothing reference
            ' cannot be passed through a parameter Value directly.
            If (gloss Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = gloss
            End If
            If (glosses Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = glosses
            End If
            Dim returnValue As Integer
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' Any database error propagates to the caller after the Finally block restores the
                ' connection state.
                returnValue = Me.Adapter.InsertCommand.ExecuteNonQuery()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Runs the adapter's update command directly. It rewrites all five columns of the row that
        ''' matches the original key and the four original column values, and can change the key
        ''' itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Update, True)>
        Public Overridable Overloads Function Update(ByVal IDDictionaryGloss As Long, ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long), ByVal gloss As String, ByVal glosses As String, ByVal Original_IDDictionaryGloss As Long, ByVal Original_IDDictionary As Nullable(Of Long), ByVal Original_IDCulture As Nullable(Of Long), ByVal Original_gloss As String, ByVal Original_glosses As String) As Integer
            ' Indexes 0–4 take the new values written by SET and index 5 takes the original key.
            ' Indexes 6–13 hold flag/value pairs for IDDictionary, IDCulture, gloss and glosses,
            ' in the order InitAdapter added them.
            Me.Adapter.UpdateCommand.Parameters(0).Value = IDDictionaryGloss
            ' Indexes 1 and 2 bind the new IDDictionary and IDCulture. Nothing stores NULL in the
            ' column; there is no flag here, because the SET list needs none.
            If IDDictionary.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = IDDictionary.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = IDCulture.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (gloss Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = gloss
            End If
            If (glosses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = glosses
            End If
            ' The original key, not the new one, is what the WHERE clause uses to find the row.
            ' Example: moving key 7 to 9 passes 9 here at index 0 and 7 at index 5.
            Me.Adapter.UpdateCommand.Parameters(5).Value = Original_IDDictionaryGloss
            ' The flag/value pairs follow the same rule as in Delete: 0 with a value compares by
            ' value, and 1 with DBNull matches only NULL columns.
            If Original_IDDictionary.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = 0
                Me.Adapter.UpdateCommand.Parameters(7).Value = Original_IDDictionary.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = 1
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If Original_IDCulture.HasValue Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = 0
                Me.Adapter.UpdateCommand.Parameters(9).Value = Original_IDCulture.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = 1
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Original_gloss Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = 1
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = 0
                Me.Adapter.UpdateCommand.Parameters(11).Value = Original_gloss
            End If
            If (Original_glosses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = 1
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = 0
                Me.Adapter.UpdateCommand.Parameters(13).Value = Original_glosses
            End If
            Dim returnValue As Integer
            ' The update command shares the connection with the other commands, so a caller-opened
            ' connection with a transaction stays open through this call.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' Returns 0 when no row still matches the original values.
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Passing Original_IDDictionaryGloss twice fills both index 0 and index 5 with the same
        ''' key. The SET list then writes back the key it already holds, and only the four other
        ''' columns change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Update, True)>
        Public Overridable Overloads Function Update(ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long), ByVal gloss As String, ByVal glosses As String, ByVal Original_IDDictionaryGloss As Long, ByVal Original_IDDictionary As Nullable(Of Long), ByVal Original_IDCulture As Nullable(Of Long), ByVal Original_gloss As String, ByVal Original_glosses As String) As Integer
            ' The original key is passed as the new key, so this overload never changes
            ' IDDictionaryGloss.
            Return Me.Update(Original_IDDictionaryGloss, IDDictionary, IDCulture, gloss, glosses, Original_IDDictionaryGloss, Original_IDDictionary, Original_IDCulture, Original_gloss, Original_glosses)
        End Function

        ''' <summary>
        ''' Returns the count as an Object, not a Boolean, so callers compare it with zero. A
        ''' missing IDDictionary or IDCulture binds NULL. "= NULL" matches nothing, so the count is
        ''' then 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function CheckifExists(ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long)) As Object
            ' The command object is shared across calls, so its parameter values remain from the
            ' previous call until overwritten here. Both are always set below.
            Dim command As SQLiteCommand = Me.CommandCollection(1)
            If IDDictionary.HasValue Then
                command.Parameters(0).Value = IDDictionary.Value
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                command.Parameters(1).Value = IDCulture.Value
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            ' Only the state before the call is recorded. If the caller's connection was open, it
            ' is neither reopened nor closed.
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar returns the first column of the first row, which here is the
                ' single count.
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' The DBNull test turns a database null into Nothing for the caller. For the count
            ' query the boxed number is returned as is.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType() Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function

        ''' <summary>
        ''' Removes every gloss row of one dictionary entry through slot 2, across all cultures,
        ''' without checking old values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Delete, False)>
        Public Overridable Function DeletebyID(ByVal IDDictionary As Nullable(Of Long)) As Integer
            ' Returns the number of glosses removed. Passing no value binds NULL, which matches no
            ' row, so nothing is deleted.
            Dim command As SQLiteCommand = Me.CommandCollection(2)
            ' Example: IDDictionary = 12 with glosses in three cultures deletes three rows and
            ' returns 3.
            If IDDictionary.HasValue Then
                command.Parameters(0).Value = IDDictionary.Value
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            ' When the caller has an open connection with a transaction attached through the
            ' Transaction setter, this delete joins that transaction. AssignConnection alone does
            ' not attach one to this command.
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' Returns 0 when the entry had no glosses. That is not an error.
            Return returnValue
        End Function

        ''' <summary>
        ''' Inserts one gloss row through slot 5 and returns the key SQLite assigned to it, boxed as
        ''' an Object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")>
        Public Overridable Function InsertGetID(ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long), ByVal gloss As String, ByVal glosses As String) As Object
            ' Returns the new rowid, or Nothing when the scalar comes back empty or DBNull.
            Dim command As SQLiteCommand = Me.CommandCollection(5)
            ' Parameter indexes 0 to 3 follow slot 5's order: IDDictionary, IDCulture, gloss,
            ' glosses.
            If IDDictionary.HasValue Then
                command.Parameters(0).Value = IDDictionary.Value
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                command.Parameters(1).Value = IDCulture.Value
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            ' A Nothing gloss or glosses is stored as NULL, not as an empty text value.
            If (gloss Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = gloss
            End If
            If (glosses Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = glosses
            End If
            ' The connection stays open across both statements of the command, so
            ' last_insert_rowid() reads the rowid of this insert and not one from a later call.
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' The INSERT yields no rows, so the scalar comes from the trailing SELECT. An
                ' insert failure throws before any value is returned.
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' Callers receive Nothing only if the scalar is missing or DBNull. Otherwise they get
            ' the new key and must convert it themselves.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType() Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return returnValue
            End If
        End Function

        ''' <summary>
        ''' Inserts one gloss row through slot 6. SQLite assigns the key, and the method reports
        ''' only how many rows were written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Insert, False)>
        Public Overridable Function InsertQuery(ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long), ByVal gloss As String, ByVal glosses As String) As Integer
            ' Returns the rows affected, 1 for the single-row insert. No key comes back;
            ' InsertGetID is the variant that returns it.
            Dim command As SQLiteCommand = Me.CommandCollection(6)
            ' Same parameter order and null rules as InsertGetID, applied to slot 6's own
            ' parameter objects.
            If IDDictionary.HasValue Then
                command.Parameters(0).Value = IDDictionary.Value
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                command.Parameters(1).Value = IDCulture.Value
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (gloss Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = gloss
            End If
            If (glosses Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = glosses
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                ' Any error, such as a constraint failure, propagates after the connection state
                ' is restored.
                returnValue = command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Rewrites gloss and glosses for one entry and culture pair through slot 7. It needs no
        ''' original values and no key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode(),
         System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),
         System.ComponentModel.DataObjectMethod(System.ComponentModel.DataObjectMethodType.Update, False)>
        Public Overridable Function UpdateQuery(ByVal IDDictionary As Nullable(Of Long), ByVal IDCulture As Nullable(Of Long), ByVal gloss As String, ByVal glosses As String) As Integer
            ' Returns how many rows changed. A result of 0 means the pair has no gloss row yet.
            Dim command As SQLiteCommand = Me.CommandCollection(7)
            ' A missing IDDictionary or IDCulture binds NULL, which no row matches under "=", so
            ' nothing is updated and 0 is returned.
            If IDDictionary.HasValue Then
                command.Parameters(0).Value = IDDictionary.Value
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            If IDCulture.HasValue Then
                command.Parameters(1).Value = IDCulture.Value
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            ' A Nothing gloss or glosses writes NULL into that column of every matching row.
            If (gloss Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = gloss
            End If
            If (glosses Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = glosses
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) <> System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                ' Example: if entry 12 has two rows for culture 3, both get the new texts and the
                ' result is 2.
                returnValue = command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
