' Loads and saves rows of the SQLite table SignListSubTitles for the typed DictionaryDataSet in
' two ways: through a SQLiteDataAdapter that carries a table mapping and Insert, Update and Delete
' commands, and through fourteen standalone SQLiteCommand objects, each used by one query method.
' Each member reaches its command through the Adapter, Connection or CommandCollection properties.
' Those properties build the adapter, the shared connection and the command array on first use, so
' no setup call is needed before Fill, GetData, Insert or a scalar query. All commands share one
' connection and, once Transaction is set, one transaction. Fill and GetData methods swap the
' adapter's SelectCommand before filling, and the scalar and non-query methods open the connection
' only when it is closed and close it again afterward.
Option Strict Off
Option Explicit On

Namespace DictionaryDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SignListSubTitlesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Adapter holding the table mapping and the Insert, Update and Delete commands. It stays
        ''' Nothing until the Adapter property first runs InitAdapter, so code inside the class
        ''' reads the Adapter property rather than this field.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        ''' <summary>
        ''' Connection shared by the adapter's commands and by every entry of the command
        ''' collection. InitConnection creates it from the application setting the first time
        ''' Connection is read, but does not open it.
        ''' </summary>
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        ''' <summary>
        ''' Transaction that the Transaction setter pushes onto every command; the getter only
        ''' returns this field and does nothing else.
        ''' </summary>
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        ''' <summary>
        ''' Array of the fourteen query commands, indexed 0 to 13. Each public query method uses one
        ''' fixed index, so inserting or reordering entries in InitCommandCollection changes which
        ''' SQL those methods run.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        ''' <summary>
        ''' When True, the Fill methods empty the target table before loading. The constructor sets
        ''' it True, so rows from an earlier fill are dropped unless a caller sets it False to add
        ''' the rows of several fills into one table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' The constructor only turns on ClearBeforeFill. The adapter, connection and commands are
        ''' built later, on first use, so creating the component opens no connection and reads no
        ''' setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Creates the adapter on first access and returns the same instance afterward. Because
        ''' InitAdapter reads Connection, that first access also creates the default connection when
        ''' none has been assigned yet.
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
        ''' Reading returns the shared connection and creates the default one on first use. Setting
        ''' stores the new connection, then moves the adapter's insert, delete and update commands
        ''' and every collection command onto it, so all commands keep sharing one connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is touched. If the adapter does not exist
                ' yet, the Adapter getter runs InitAdapter, which reads Connection and so picks up
                ' this new value instead of building a default connection from the setting.
                Me._connection = value
                ' The select command is not reassigned here. Each Fill and GetData method sets a
                ' CommandCollection entry as SelectCommand, and the loop below moves those entries
                ' to the new connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the fourteen commands on the connection just
                ' stored if they do not exist yet; the loop then assigns the connection again to
                ' each filled slot.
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
        ''' Assigning a transaction binds every collection command and the adapter's delete, insert
        ''' and update commands to it. Work done through any method of this class then joins that
        ''' transaction; assigning Nothing detaches all of them again.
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
                ' Reading CommandCollection builds all fourteen commands now if they do not exist
                ' yet, so each one receives the transaction. The loop does not test for Nothing;
                ' InitCommandCollection fills every slot.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the adapter if needed. Its delete, insert and update
                ' commands therefore exist and receive the transaction even when no data call has
                ' run yet.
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
        ''' Command array built on first read by InitCommandCollection. That method reads
        ''' Connection, so the first read here also creates the default connection when none was
        ''' assigned.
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
        ''' Builds the adapter used by Fill, GetData and the Update overloads. It holds a table
        ''' mapping and optimistic-concurrency Delete, Insert and Update commands whose parameters
        ''' take their values from the named columns of each changed DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives the first result set of a select. This mapping
            ' routes every fill into the dataset table SignListSubTitles, and the seven column
            ' mappings keep each column name unchanged.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SignListSubTitles"
            tableMapping.ColumnMappings.Add("IDSignListSubTitles", "IDSignListSubTitles")
            tableMapping.ColumnMappings.Add("IDSignList", "IDSignList")
            tableMapping.ColumnMappings.Add("SubTitleName", "SubTitleName")
            tableMapping.ColumnMappings.Add("MissingSigns", "MissingSigns")
            tableMapping.ColumnMappings.Add("Rank", "Rank")
            tableMapping.ColumnMappings.Add("GUID", "GUID")
            tableMapping.ColumnMappings.Add("LastModified", "LastModified")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command removes a row only while the database row still holds every
            ' original value the DataRow was loaded with. If any column changed since then, no row
            ' is affected, and a batch Update reports that as a concurrency conflict instead of
            ' deleting.
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The key is compared directly. Each nullable column is compared through a pair:
            ' (@IsNull_X = 1 AND X IS NULL) OR (X = @Original_X). The pair is needed because X =
            ' NULL is never true in SQL. Example: an original Rank of null gives @IsNull_Rank = 1
            ' and @Original_Rank = NULL, so only a row whose Rank IS NULL matches. An original
            ' Rank of 3 gives @IsNull_Rank = 0, so the row must hold Rank = 3.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SignListSubTitles] WHERE (([IDSignListSubTitles] = @Original_IDSignL"& _ 
                "istSubTitles) AND ((@IsNull_IDSignList = 1 AND [IDSignList] IS NULL) OR ([IDSign"& _ 
                "List] = @Original_IDSignList)) AND ((@IsNull_SubTitleName = 1 AND [SubTitleName]"& _ 
                " IS NULL) OR ([SubTitleName] = @Original_SubTitleName)) AND ((@IsNull_MissingSign"& _ 
                "s = 1 AND [MissingSigns] IS NULL) OR ([MissingSigns] = @Original_MissingSigns)) A"& _ 
                "ND ((@IsNull_Rank = 1 AND [Rank] IS NULL) OR ([Rank] = @Original_Rank)) AND ((@Is"& _ 
                "Null_GUID = 1 AND [GUID] IS NULL) OR ([GUID] = @Original_GUID)) AND ((@IsNull_Las"& _ 
                "tModified = 1 AND [LastModified] IS NULL) OR ([LastModified] = @Original_LastMod"& _ 
                "ified)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the same order as the placeholders they feed. The typed
            ' Delete method sets them by position, 0 through 12, so adding or moving a parameter
            ' here shifts those indexes.
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignListSubTitles"
            ' SourceVersion Original makes the adapter read the value the row had when it was
            ' loaded or last accepted, not the edited value. The WHERE clause must compare against
            ' that earlier value.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDSignList"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "IDSignList"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            ' With SourceColumnNullMapping set, the adapter puts 1 into this parameter when the
            ' original IDSignList is null and 0 otherwise, instead of the column value. That flag
            ' drives the IS NULL branch of the WHERE clause; the other IsNull parameters below
            ' work the same way.
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignList"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_SubTitleName"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "SubTitleName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SubTitleName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SubTitleName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_MissingSigns"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "MissingSigns"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MissingSigns"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MissingSigns"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Rank"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Rank"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Rank"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_GUID"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.DbType = Global.System.Data.DbType.Guid
            param.SourceColumn = "GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LastModified"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "LastModified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LastModified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "LastModified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' The insert command writes all seven columns, including the key IDSignListSubTitles,
            ' taking each value from the new DataRow.
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SignListSubTitles] ([IDSignListSubTitles], [IDSignList], [SubTitleNa"& _ 
                "me], [MissingSigns], [Rank], [GUID], [LastModified]) VALUES (@IDSignListSubTitle"& _ 
                "s, @IDSignList, @SubTitleName, @MissingSigns, @Rank, @GUID, @LastModified)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignListSubTitles"
            ' Insert parameters set no SourceVersion, so the adapter uses the row's current
            ' values. The typed Insert method sets these parameters by position, 0 through 6, in
            ' the same order as the VALUES list.
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignList"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SubTitleName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SubTitleName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MissingSigns"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MissingSigns"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Rank"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.DbType = Global.System.Data.DbType.Guid
            param.SourceColumn = "GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastModified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "LastModified"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' The update command sets all seven columns, key included, from the row's current
            ' values. It uses the same original-value WHERE clause as the delete command, so an
            ' edit to a row that was changed in the database since loading affects no row.
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SignListSubTitles] SET [IDSignListSubTitles] = @IDSignListSubTitles, [IDS"& _ 
                "ignList] = @IDSignList, [SubTitleName] = @SubTitleName, [MissingSigns] = @Missin"& _ 
                "gSigns, [Rank] = @Rank, [GUID] = @GUID, [LastModified] = @LastModified WHERE (([I"& _ 
                "DSignListSubTitles] = @Original_IDSignListSubTitles) AND ((@IsNull_IDSignList = 1"& _ 
                " AND [IDSignList] IS NULL) OR ([IDSignList] = @Original_IDSignList)) AND ((@IsNul"& _ 
                "l_SubTitleName = 1 AND [SubTitleName] IS NULL) OR ([SubTitleName] = @Original_Sub"& _ 
                "TitleName)) AND ((@IsNull_MissingSigns = 1 AND [MissingSigns] IS NULL) OR ([Missi"& _ 
                "ngSigns] = @Original_MissingSigns)) AND ((@IsNull_Rank = 1 AND [Rank] IS NULL) OR"& _ 
                " ([Rank] = @Original_Rank)) AND ((@IsNull_GUID = 1 AND [GUID] IS NULL) OR ([GUID]"& _ 
                " = @Original_GUID)) AND ((@IsNull_LastModified = 1 AND [LastModified] IS NULL) OR"& _ 
                " ([LastModified] = @Original_LastModified)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Positions 0 to 6 feed the SET list from current values. Positions 7 to 19 feed the
            ' WHERE clause from original values: the key, then a flag and value pair for each
            ' nullable column. The typed Update method relies on this layout.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignListSubTitles"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignList"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SubTitleName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SubTitleName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MissingSigns"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MissingSigns"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Rank"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.DbType = Global.System.Data.DbType.Guid
            param.SourceColumn = "GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastModified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "LastModified"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Position 7 holds the original key. It locates the row even when the SET list gives
            ' IDSignListSubTitles a new value.
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignListSubTitles"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDSignList"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "IDSignList"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "IDSignList"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_SubTitleName"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "SubTitleName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SubTitleName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SubTitleName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_MissingSigns"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "MissingSigns"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MissingSigns"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MissingSigns"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_Rank"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "Rank"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Rank"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_GUID"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.DbType = Global.System.Data.DbType.Guid
            param.SourceColumn = "GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LastModified"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.SourceColumn = "LastModified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LastModified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "LastModified"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        ''' <summary>
        ''' Creates the shared connection from the test1ConnectionString application setting without
        ''' opening it. The adapter's Fill opens and closes it as needed, and the other methods open
        ''' it themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.test1ConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the fourteen query commands. New SQLiteCommand(13) declares an upper bound of 13,
        ''' which gives slots 0 to 13. Slot use: 0 Fill and GetData, 1 DeletebyID, 2 the
        ''' ByIDSignList pair, 3 the ByIDSignListSubTitle pair, 4 the ByRank pair, 5 GetIdFromRank,
        ''' 6 GetMissingSigns, 7 GetRank, 8 GetSubTitleName, 9 InsertNewSubTitle, 10
        ''' MaxSubTitleRank, 11 UpdateMissingSigns, 12 UpdateNamebyID, 13 UpdateRank.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(13) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Slot 0 selects every row, with no filter or ordering, in the column order the table
            ' mapping expects.
            Me._commandCollection(0).CommandText = "SELECT [IDSignListSubTitles], [IDSignList], [SubTitleName], [MissingSigns], [Rank"& _ 
                "], [GUID], [LastModified] FROM [SignListSubTitles]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Slot 1 deletes by key alone and checks no other column, so it removes the row
            ' whatever its current contents. The ChrW(13) and ChrW(10) pieces only insert line
            ' breaks, which SQLite reads as whitespace.
            Me._commandCollection(1).CommandText = "DELETE FROM SignListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignListSub"& _ 
                "Titles = @IDSignListSubTitle)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' This key parameter is typed Object, has an empty source column and is filled only by
            ' DeletebyID, which passes the caller's value through without conversion.
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitle"
            param.DbType = Global.System.Data.DbType.[Object]
            param.Size = 1024
            param.SourceColumn = ""
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Slot 2 returns all subtitle rows of one list in no stated order. A DBNull parameter
            ' makes IDSignList = NULL, which is never true, so a missing list id gives an empty
            ' result rather than the rows whose IDSignList is null.
            Me._commandCollection(2).CommandText = "SELECT GUID, IDSignList, IDSignListSubTitles, LastModified, MissingSigns, Rank, S"& _ 
                "ubTitleName FROM SignListSubTitles WHERE (IDSignList = @IDSignList)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            ' Size 8 matches the byte width of a 64-bit integer.
            param.Size = 8
            param.SourceColumn = "IDSignList"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3 returns the rows whose key equals the argument, and an empty result when none
            ' does.
            Me._commandCollection(3).CommandText = "SELECT GUID, IDSignList, IDSignListSubTitles, LastModified, MissingSigns, Rank, S"& _ 
                "ubTitleName FROM SignListSubTitles WHERE (IDSignListSubTitles = @IDSignListSubTi"& _ 
                "tles)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Slot 4 runs the slot 2 query with ORDER BY Rank, so subtitles come back in rank
            ' order. SQLite sorts null ranks before all others in ascending order.
            Me._commandCollection(4).CommandText = "SELECT GUID, IDSignList, IDSignListSubTitles, LastModified, MissingSigns, Rank, S"& _ 
                "ubTitleName FROM SignListSubTitles WHERE (IDSignList = @IDSignList) ORDER BY Ran"& _ 
                "k"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignList"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Slot 5 finds the subtitle at a given rank within a list. GetIdFromRank runs it with
            ' ExecuteScalar, which keeps only the first column of the first row:
            ' IDSignListSubTitles. MissingSigns is read but dropped. When two subtitles share the
            ' rank, the query has no ORDER BY, so which one comes first is not fixed.
            Me._commandCollection(5).CommandText = "SELECT        IDSignListSubTitles, MissingSigns"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Sign"& _ 
                "ListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignList = @IDSignList) AND (Rank = @Rank)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignList"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "Rank"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Slots 6 and 7 select the same two columns in opposite order. ExecuteScalar keeps
            ' only the first column, so slot 6 yields MissingSigns and slot 7 yields Rank.
            ' Swapping either column order would change what GetMissingSigns or GetRank returns.
            Me._commandCollection(6).CommandText = "SELECT        MissingSigns, Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SignListSubTitles"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignListSubTitles = @IDSignListSubTitles)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT        Rank, MissingSigns"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SignListSubTitles"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignListSubTitles = @IDSignListSubTitles)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Slot 8 lists SubTitleName first, so ExecuteScalar in GetSubTitleName returns the
            ' name, and MissingSigns is dropped.
            Me._commandCollection(8).CommandText = "SELECT        SubTitleName, MissingSigns"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SignListSub"& _ 
                "Titles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignListSubTitles = @IDSignListSubTitles)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Slot 9 inserts a subtitle with only list, name, rank and timestamp.
            ' IDSignListSubTitles, MissingSigns and GUID are not listed, so they get whatever the
            ' table defines for omitted columns.
            Me._commandCollection(9).CommandText = "INSERT INTO SignListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (IDSignList,"& _ 
                " SubTitleName, Rank, LastModified)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (@IDSignList, @SubTitleName, @Ra"& _ 
                "nk, @LastModified)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignList"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SubTitleName"
            param.DbType = Global.System.Data.DbType.String
            ' 2147483647 is Integer.MaxValue, a size that puts no practical length limit on the
            ' text sent.
            param.Size = 2147483647
            param.SourceColumn = "SubTitleName"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "Rank"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastModified"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "LastModified"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Slot 10 returns the highest rank in one list. MAX skips null ranks and yields NULL
            ' over no rows. A list with no ranked subtitles, or a DBNull list id, therefore
            ' returns DBNull to MaxSubTitleRank.
            Me._commandCollection(10).CommandText = "SELECT        MAX(Rank) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SignListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE        (IDSignList = @IDSignList)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignList"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignList"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Slots 11 to 13 each change one column of the subtitle found by key. They leave the
            ' other columns untouched and do no concurrency check.
            Me._commandCollection(11).CommandText = "UPDATE       SignListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                MissingSigns = @Missin"& _ 
                "gSigns"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignListSubTitles = @IDSignListSubTitles)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MissingSigns"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "MissingSigns"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            ' The key parameter is marked Original, which only matters when an adapter runs the
            ' command against a DataRow. The methods in this class set its value directly.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE       SignListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                SubTitleName = @S"& _ 
                "ubTitleName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDSignListSubTitles = @IDSignListSubTitles)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SubTitleName"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "SubTitleName"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "UPDATE       SignListSubTitles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Rank = @Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (IDSignListSubTitles = @IDSignListSubTitles)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Rank"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "Rank"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSignListSubTitles"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignListSubTitles"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(13).Parameters.Add(param)
        End Sub
        
        ''' <summary>
        ''' Runs slot 0 into the caller's table, clearing it first when ClearBeforeFill is True, and
        ''' returns the number of rows the adapter added or refreshed. The adapter opens a closed
        ''' connection for the fill and closes it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DictionaryDataSet.SignListSubTitlesDataTable) As Integer
            ' SelectCommand is reassigned on every call because all fill methods share one
            ' adapter; the previous method's command and parameter values stay there until
            ' replaced.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' When ClearBeforeFill is False and the table defines a primary key, rows whose key is
            ' already present are refreshed in place rather than added twice.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Fills a new table, so ClearBeforeFill plays no part, and the row count from Fill is
        ''' discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DictionaryDataSet.SignListSubTitlesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DictionaryDataSet.SignListSubTitlesDataTable = New DictionaryDataSet.SignListSubTitlesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Writes the list id into slot 2's only parameter, or DBNull when the argument has no
        ''' value. It then fills the caller's table with that list's subtitles, clearing the table
        ''' first if ClearBeforeFill is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByIDSignList(ByVal dataTable As DictionaryDataSet.SignListSubTitlesDataTable, ByVal IDSignList As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (IDSignList.HasValue = true) Then
                ' Parameters(0) is the single @IDSignList parameter added to slot 2 in
                ' InitCommandCollection; this index and that order must agree.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the same query as FillByIDSignList into a new table, which is returned even when
        ''' empty. With no list id, the table is always empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByIDSignList(ByVal IDSignList As Global.System.Nullable(Of Long)) As DictionaryDataSet.SignListSubTitlesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (IDSignList.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.SignListSubTitlesDataTable = New DictionaryDataSet.SignListSubTitlesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' The key is a non-nullable Long, so there is no DBNull branch. Loads the rows with that
        ''' key through slot 3, or nothing when none exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByIDSignListSubTitle(ByVal dataTable As DictionaryDataSet.SignListSubTitlesDataTable, ByVal IDSignListSubTitles As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table holding the rows with the given key from slot 3, or an empty table
        ''' when nothing matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByIDSignListSubTitle(ByVal IDSignListSubTitles As Long) As DictionaryDataSet.SignListSubTitlesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            Dim dataTable As DictionaryDataSet.SignListSubTitlesDataTable = New DictionaryDataSet.SignListSubTitlesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Filters by list id and orders by Rank, using slot 4. With ClearBeforeFill False, the
        ''' ranked rows are added after whatever the table already holds, so the table as a whole is
        ''' not in rank order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRank(ByVal dataTable As DictionaryDataSet.SignListSubTitlesDataTable, ByVal IDSignList As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (IDSignList.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table of one list's subtitles in Rank order from slot 4. It is empty when
        ''' the list id has no value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByRank(ByVal IDSignList As Global.System.Nullable(Of Long)) As DictionaryDataSet.SignListSubTitlesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (IDSignList.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.SignListSubTitlesDataTable = New DictionaryDataSet.SignListSubTitlesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every added, modified and deleted row of the table through the adapter's Insert,
        ''' Update and Delete commands and returns the number of rows affected. A modified or
        ''' deleted row whose original values no longer match the database affects no row, which the
        ''' adapter raises as a concurrency exception. Rows that succeed have their changes
        ''' accepted, so their current values become the new originals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DictionaryDataSet.SignListSubTitlesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Works like the table overload but for the dataset table named SignListSubTitles.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DictionaryDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SignListSubTitles")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array so it takes the same path as the array
        ''' overload. An unchanged row issues no command and adds nothing to the count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Works like the table overload but only for the given rows. Each row's state selects the
        ''' insert, update or delete command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Fills the adapter's delete command from arguments rather than from a DataRow, runs it
        ''' and returns the number of rows deleted. The result is 0 when no row with that key still
        ''' holds all the given original values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_IDSignListSubTitles As Long, ByVal Original_IDSignList As Global.System.Nullable(Of Long), ByVal Original_SubTitleName As String, ByVal Original_MissingSigns As String, ByVal Original_Rank As Global.System.Nullable(Of Long), ByVal Original_GUID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_LastModified As Global.System.Nullable(Of Date)) As Integer
            ' Positions follow the order used in InitAdapter: 0 is the key, then an IsNull flag
            ' and an original value for each of the six nullable columns, at positions 1 and 2
            ' through 11 and 12.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDSignListSubTitles,Long)
            If (Original_IDSignList.HasValue = true) Then
                ' Flag 0 disables the IS NULL branch, so the column must equal the given value.
                ' Flag 1 with DBNull selects only rows where the column is null.
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IDSignList.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' For strings, Nothing stands for a database null. An empty string is a real value and
            ' is compared as one.
            If (Original_SubTitleName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SubTitleName,String)
            End If
            If (Original_MissingSigns Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MissingSigns,String)
            End If
            If (Original_Rank.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Rank.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_GUID.Value,Global.System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_LastModified.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_LastModified.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' The starting state is kept so the method closes only a connection it opened itself.
            ' A connection the caller opened, for example to run a transaction, stays open after
            ' the call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag value, so the And mask tests the Open bit instead of
            ' requiring an exact match.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' The Finally block restores the connection even when the command throws, so a failure
            ' does not leave a connection opened here behind.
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
        ''' Writes a new row with an explicit key and all six other columns, turning each Nothing
        ''' argument into a database null, and returns the number of rows inserted. If the table
        ''' rejects the row, the exception from ExecuteNonQuery reaches the caller after the
        ''' connection has been restored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal IDSignListSubTitles As Long, ByVal IDSignList As Global.System.Nullable(Of Long), ByVal SubTitleName As String, ByVal MissingSigns As String, ByVal Rank As Global.System.Nullable(Of Long), ByVal GUID As Global.System.Nullable(Of Global.System.Guid), ByVal LastModified As Global.System.Nullable(Of Date)) As Integer
            ' Positions 0 to 6 follow the VALUES order of the insert command built in InitAdapter.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            If (IDSignList.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(IDSignList.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SubTitleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SubTitleName,String)
            End If
            If (MissingSigns Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MissingSigns,String)
            End If
            If (Rank.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Rank.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (GUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(GUID.Value,Global.System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (LastModified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LastModified.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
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
        ''' Takes explicit new and original values. Positions 0 to 6 receive the new values, and
        ''' positions 7 to 19 receive the original key plus the flag and value pairs. Returns the
        ''' number of rows changed: 0 when the row is gone or any original value no longer matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IDSignListSubTitles As Long, ByVal IDSignList As Global.System.Nullable(Of Long), ByVal SubTitleName As String, ByVal MissingSigns As String, ByVal Rank As Global.System.Nullable(Of Long), ByVal GUID As Global.System.Nullable(Of Global.System.Guid), ByVal LastModified As Global.System.Nullable(Of Date), ByVal Original_IDSignListSubTitles As Long, ByVal Original_IDSignList As Global.System.Nullable(Of Long), ByVal Original_SubTitleName As String, ByVal Original_MissingSigns As String, ByVal Original_Rank As Global.System.Nullable(Of Long), ByVal Original_GUID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_LastModified As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            If (IDSignList.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IDSignList.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SubTitleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SubTitleName,String)
            End If
            If (MissingSigns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MissingSigns,String)
            End If
            If (Rank.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Rank.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (GUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(GUID.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (LastModified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LastModified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' The original key at position 7 finds the row. The new key at position 0 may differ
            ' from it, in which case the row's key is changed.
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_IDSignListSubTitles,Long)
            If (Original_IDSignList.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_IDSignList.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_SubTitleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_SubTitleName,String)
            End If
            If (Original_MissingSigns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_MissingSigns,String)
            End If
            If (Original_Rank.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Rank.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_GUID.Value,Global.System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_LastModified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_LastModified.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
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
        ''' Overload without a new key. It forwards Original_IDSignListSubTitles as both the new and
        ''' the original key, so the row keeps its key while the other six columns are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IDSignList As Global.System.Nullable(Of Long), ByVal SubTitleName As String, ByVal MissingSigns As String, ByVal Rank As Global.System.Nullable(Of Long), ByVal GUID As Global.System.Nullable(Of Global.System.Guid), ByVal LastModified As Global.System.Nullable(Of Date), ByVal Original_IDSignListSubTitles As Long, ByVal Original_IDSignList As Global.System.Nullable(Of Long), ByVal Original_SubTitleName As String, ByVal Original_MissingSigns As String, ByVal Original_Rank As Global.System.Nullable(Of Long), ByVal Original_GUID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_LastModified As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_IDSignListSubTitles, IDSignList, SubTitleName, MissingSigns, Rank, GUID, LastModified, Original_IDSignListSubTitles, Original_IDSignList, Original_SubTitleName, Original_MissingSigns, Original_Rank, Original_GUID, Original_LastModified)
        End Function
        
        ''' <summary>
        ''' Deletes by key through slot 1 without checking other columns and returns the number of
        ''' rows removed, 0 for an unknown key. Nothing is rejected with ArgumentNullException
        ''' before the connection is touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeletebyID(ByVal IDSignListSubTitle As Object) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (IDSignListSubTitle Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IDSignListSubTitle")
            Else
                ' The value goes in unconverted because the parameter is typed Object. The SQL key
                ' comparison decides whether it matches.
                command.Parameters(0).Value = CType(IDSignListSubTitle,Object)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            ' returnValue is declared outside the Try so it can be returned after the Finally
            ' block has restored the connection.
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the IDSignListSubTitles of the subtitle at the given rank in the given list.
        ''' Returns Nothing when no row matches, and also when either argument has no value, because
        ''' a DBNull parameter makes its equality false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetIdFromRank(ByVal IDSignList As Global.System.Nullable(Of Long), ByVal Rank As Global.System.Nullable(Of Long)) As Object
            ' Slot 5 takes the list id at position 0 and the rank at position 1, the order its
            ' parameters were added.
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (IDSignList.HasValue = true) Then
                command.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Rank.HasValue = true) Then
                command.Parameters(1).Value = CType(Rank.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                ' ExecuteScalar returns the first column of the first row, here
                ' IDSignListSubTitles, and Nothing when the query yields no rows.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' A missing row and a stored null both become Nothing, so callers cannot tell them
            ' apart from the return value.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Returns one subtitle's MissingSigns as an Object, which works because MissingSigns is
        ''' the first column selected by slot 6. Returns Nothing when the key is absent or the
        ''' stored value is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetMissingSigns(ByVal IDSignListSubTitles As Long) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Returns one subtitle's Rank, the first column of slot 7, as an Object. Returns Nothing
        ''' when the key is absent or the rank is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetRank(ByVal IDSignListSubTitles As Long) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Returns one subtitle's name, the first column of slot 8, as an Object. Returns Nothing
        ''' for an unknown key or a null name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetSubTitleName(ByVal IDSignListSubTitles As Long) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = CType(IDSignListSubTitles,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Inserts a subtitle for a list with a name, rank and timestamp through slot 9, turning
        ''' missing arguments into database nulls. It returns the number of rows inserted, not the
        ''' new row's key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertNewSubTitle(ByVal IDSignList As Global.System.Nullable(Of Long), ByVal SubTitleName As String, ByVal Rank As Global.System.Nullable(Of Long), ByVal LastModified As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            If (IDSignList.HasValue = true) Then
                command.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SubTitleName Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(SubTitleName,String)
            End If
            If (Rank.HasValue = true) Then
                command.Parameters(2).Value = CType(Rank.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (LastModified.HasValue = true) Then
                command.Parameters(3).Value = CType(LastModified.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the largest Rank in a list as an Object. It returns Nothing when the list has no
        ''' ranked subtitles or the list id has no value. Example: ranks 1, 2 and 5 give 5, while a
        ''' list whose ranks are all null gives Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function MaxSubTitleRank(ByVal IDSignList As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(10)
            If (IDSignList.HasValue = true) Then
                command.Parameters(0).Value = CType(IDSignList.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Replaces one subtitle's MissingSigns, with Nothing storing a database null, and returns
        ''' the number of rows changed, 0 for an unknown key. A later GetMissingSigns on that key
        ''' returns the new value, or Nothing after a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateMissingSigns(ByVal MissingSigns As String, ByVal IDSignListSubTitles As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(11)
            If (MissingSigns Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(MissingSigns,String)
            End If
            command.Parameters(1).Value = CType(IDSignListSubTitles,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Replaces one subtitle's name by key, with Nothing storing a database null. It returns
        ''' the number of rows changed, 0 when the key does not exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateNamebyID(ByVal SubTitleName As String, ByVal IDSignListSubTitles As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(12)
            If (SubTitleName Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(SubTitleName,String)
            End If
            command.Parameters(1).Value = CType(IDSignListSubTitles,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sets one subtitle's rank by key and returns the number of rows changed. A Nothing rank
        ''' stores null; after that, GetRank returns Nothing for the row, MaxSubTitleRank ignores
        ''' it, and GetIdFromRank can no longer find it by rank.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateRank(ByVal Rank As Global.System.Nullable(Of Long), ByVal IDSignListSubTitles As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(13)
            If (Rank.HasValue = true) Then
                command.Parameters(0).Value = CType(Rank.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(IDSignListSubTitles,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
