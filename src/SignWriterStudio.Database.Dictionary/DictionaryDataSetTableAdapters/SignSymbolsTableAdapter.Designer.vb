Imports System.Data.SQLite

Namespace DictionaryDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class SignSymbolsTableAdapter
        Inherits Global.System.ComponentModel.Component

#Region " Added "
        Public Property PublicConnection As SQLiteConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As SQLiteConnection)
                Connection = value
            End Set
        End Property

        Public Sub AssignConnection(ByVal conn As SQLiteConnection, Optional ByVal trans As SQLiteTransaction = Nothing)
            Connection = conn

            If Not (trans Is Nothing) Then
                Adapter.InsertCommand.Transaction = trans
                Adapter.DeleteCommand.Transaction = trans
                Adapter.UpdateCommand.Transaction = trans
            End If
            Adapter.AcceptChangesDuringUpdate = False
            Adapter.ContinueUpdateOnError = False
        End Sub
#End Region

        Private WithEvents _adapter As SQLiteDataAdapter
        Private _connection As SQLiteConnection
        Private _transaction As SQLiteTransaction
        Private _commandCollection() As SQLiteCommand
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Connection() As SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As SQLiteConnection)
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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As SQLiteTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SignSymbols"
            tableMapping.ColumnMappings.Add("IDSignSymbols", "IDSignSymbols")
            tableMapping.ColumnMappings.Add("IDFrame", "IDFrame")
            tableMapping.ColumnMappings.Add("code", "code")
            tableMapping.ColumnMappings.Add("x", "x")
            tableMapping.ColumnMappings.Add("y", "y")
            tableMapping.ColumnMappings.Add("z", "z")
            tableMapping.ColumnMappings.Add("hand", "hand")
            tableMapping.ColumnMappings.Add("handcolor", "handcolor")
            tableMapping.ColumnMappings.Add("palmcolor", "palmcolor")
            tableMapping.ColumnMappings.Add("size", "size")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [main].[sqlite_default_schema].[SignSymbols] WHERE (([IDSignSymbols] " & _
                "= @Original_IDSignSymbols) AND ((@IsNull_IDFrame = 1 AND [IDFrame] IS NULL) OR (" & _
                "[IDFrame] = @Original_IDFrame)) AND ((@IsNull_code = 1 AND [code] IS NULL) OR ([" & _
                "code] = @Original_code)) AND ((@IsNull_x = 1 AND [x] IS NULL) OR ([x] = @Origina" & _
                "l_x)) AND ((@IsNull_y = 1 AND [y] IS NULL) OR ([y] = @Original_y)) AND ((@IsNull_" & _
                "z = 1 AND [z] IS NULL) OR ([z] = @Original_z)) AND ((@IsNull_hand = 1 AND [hand]" & _
                " IS NULL) OR ([hand] = @Original_hand)) AND ((@IsNull_handcolor = 1 AND [handcolo" & _
                "r] IS NULL) OR ([handcolor] = @Original_handcolor)) AND ((@IsNull_palmcolor = 1 " & _
                "AND [palmcolor] IS NULL) OR ([palmcolor] = @Original_palmcolor)) AND ((@IsNull_si" & _
                "ze = 1 AND [size] IS NULL) OR ([size] = @Original_size)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As SQLiteParameter = New SQLiteParameter()
            param.ParameterName = "@Original_IDSignSymbols"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDSignSymbols"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_IDFrame"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "IDFrame"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDFrame"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "x"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "x"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "y"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "y"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "z"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "z"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "hand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "hand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "handcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "handcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "palmcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "palmcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_size"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "size"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_size"
            param.DbType = System.Data.DbType.Double
            param.DbType = System.Data.DbType.Double
            param.SourceColumn = "size"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [main].[sqlite_default_schema].[SignSymbols] ([IDSignSymbols], [IDFram" & _
                "e], [code], [x], [y], [z], [hand], [handcolor], [palmcolor], [size]) VALUES (@ID" & _
                "SignSymbols, @IDFrame, @code, @x, @y, @z, @hand, @handcolor, @palmcolor, @size)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDSignSymbols"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDSignSymbols"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDFrame"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "x"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "y"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "z"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "hand"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "handcolor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "palmcolor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@size"
            param.DbType = System.Data.DbType.Double
            param.DbType = System.Data.DbType.Double
            param.SourceColumn = "size"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [main].[sqlite_default_schema].[SignSymbols] SET [IDSignSymbols] = @IDSignS" & _
                "ymbols, [IDFrame] = @IDFrame, [code] = @code, [x] = @x, [y] = @y, [z] = @z, [han" & _
                "d] = @hand, [handcolor] = @handcolor, [palmcolor] = @palmcolor, [size] = @size WH" & _
                "ERE (([IDSignSymbols] = @Original_IDSignSymbols) AND ((@IsNull_IDFrame = 1 AND [" & _
                "IDFrame] IS NULL) OR ([IDFrame] = @Original_IDFrame)) AND ((@IsNull_code = 1 AND " & _
                "[code] IS NULL) OR ([code] = @Original_code)) AND ((@IsNull_x = 1 AND [x] IS NUL" & _
                "L) OR ([x] = @Original_x)) AND ((@IsNull_y = 1 AND [y] IS NULL) OR ([y] = @Origi" & _
                "nal_y)) AND ((@IsNull_z = 1 AND [z] IS NULL) OR ([z] = @Original_z)) AND ((@IsNu" & _
                "ll_hand = 1 AND [hand] IS NULL) OR ([hand] = @Original_hand)) AND ((@IsNull_handc" & _
                "olor = 1 AND [handcolor] IS NULL) OR ([handcolor] = @Original_handcolor)) AND ((@" & _
                "IsNull_palmcolor = 1 AND [palmcolor] IS NULL) OR ([palmcolor] = @Original_palmco" & _
                "lor)) AND ((@IsNull_size = 1 AND [size] IS NULL) OR ([size] = @Original_size)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDSignSymbols"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDSignSymbols"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDFrame"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "x"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "y"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "z"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "hand"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "handcolor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "palmcolor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@size"
            param.DbType = System.Data.DbType.Double
            param.DbType = System.Data.DbType.Double
            param.SourceColumn = "size"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDSignSymbols"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDSignSymbols"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_IDFrame"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "IDFrame"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDFrame"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "x"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "x"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "y"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "y"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "z"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "z"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "hand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "hand"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "handcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "handcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "palmcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "palmcolor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@IsNull_size"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "size"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@Original_size"
            param.DbType = System.Data.DbType.Double
            param.DbType = System.Data.DbType.Double
            param.SourceColumn = "size"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.test1ConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New SQLiteCommand(4) {}
            Me._commandCollection(0) = New SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        IDSignSymbols, IDFrame, code, x, y, z, hand, handcolor, palmcolo" & _
                "r, size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            SignSymbo" & _
                "ls"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM SignSymbols" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (IDFrame " & _
                "= @IDFrame)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As SQLiteParameter = New SQLiteParameter()
            param.ParameterName = "@IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDFrame"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT IDFrame, IDSignSymbols, code, hand, handcolor, palmcolor, size, x, y, z FRO" & _
                "M SignSymbols WHERE (IDFrame = @IDFrame)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDFrame"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT IDSignSymbols FROM SignSymbols WHERE (IDFrame = @IDFrame) AND (x = @x) AND" & _
                " (y = @y) AND (z = @z) AND (hand = @hand) AND (handcolor = @handcolor) AND (palm" & _
                "color = @palmcolor) AND (size = @size) AND (code = @code)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDFrame"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "x"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "y"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "z"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "hand"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "handcolor"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "palmcolor"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@size"
            param.DbType = System.Data.DbType.Double
            param.DbType = System.Data.DbType.Double
            param.Size = 4
            param.SourceColumn = "size"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "code"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "INSERT INTO SignSymbols" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (IDFrame, code, x, y, z, hand, handcolor, palmc" & _
                "olor, size)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES        (@IDFrame, @code" & _
                ", @x, @y, @z, @hand, @handcolor, @palmcolor, @size)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "@IDFrame"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDFrame"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@code"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "code"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@x"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "x"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@y"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "y"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@z"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "z"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@hand"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "hand"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@handcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "handcolor"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@palmcolor"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.SourceColumn = "palmcolor"
            Me._commandCollection(4).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "@size"
            param.DbType = System.Data.DbType.Double
            param.DbType = System.Data.DbType.Double
            param.Size = 4
            param.SourceColumn = "size"
            Me._commandCollection(4).Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As DictionaryDataSet.SignSymbolsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As DictionaryDataSet.SignSymbolsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DictionaryDataSet.SignSymbolsDataTable = New DictionaryDataSet.SignSymbolsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overloads Overridable Function FillByIDFrame(ByVal dataTable As DictionaryDataSet.SignSymbolsDataTable, ByVal IDFrame As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (IDFrame.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDFrame.Value, Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overloads Overridable Function GetDataByIDFrame(ByVal IDFrame As Global.System.Nullable(Of Long)) As DictionaryDataSet.SignSymbolsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (IDFrame.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDFrame.Value, Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.SignSymbolsDataTable = New DictionaryDataSet.SignSymbolsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As DictionaryDataSet.SignSymbolsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As DictionaryDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SignSymbols")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_IDSignSymbols As Long, ByVal Original_IDFrame As Global.System.Nullable(Of Long), ByVal Original_code As Global.System.Nullable(Of Integer), ByVal Original_x As Global.System.Nullable(Of Integer), ByVal Original_y As Global.System.Nullable(Of Integer), ByVal Original_z As Global.System.Nullable(Of Integer), ByVal Original_hand As Global.System.Nullable(Of Integer), ByVal Original_handcolor As Global.System.Nullable(Of Integer), ByVal Original_palmcolor As Global.System.Nullable(Of Integer), ByVal Original_size As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDSignSymbols, Long)
            If (Original_IDFrame.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IDFrame.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_code.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_code.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_x.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_x.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_y.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_y.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_z.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_z.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_hand.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_hand.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_handcolor.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_handcolor.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_palmcolor.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_palmcolor.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_size.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_size.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal IDSignSymbols As Long, ByVal IDFrame As Global.System.Nullable(Of Long), ByVal code As Global.System.Nullable(Of Integer), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDSignSymbols, Long)
            If (IDFrame.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(IDFrame.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(code.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (x.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(x.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (y.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(y.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (z.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(z.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (hand.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(hand.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (handcolor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(handcolor.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (palmcolor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(palmcolor.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (size.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(size.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal IDSignSymbols As Long, ByVal IDFrame As Global.System.Nullable(Of Long), ByVal code As Global.System.Nullable(Of Integer), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Double), ByVal Original_IDSignSymbols As Long, ByVal Original_IDFrame As Global.System.Nullable(Of Long), ByVal Original_code As Global.System.Nullable(Of Integer), ByVal Original_x As Global.System.Nullable(Of Integer), ByVal Original_y As Global.System.Nullable(Of Integer), ByVal Original_z As Global.System.Nullable(Of Integer), ByVal Original_hand As Global.System.Nullable(Of Integer), ByVal Original_handcolor As Global.System.Nullable(Of Integer), ByVal Original_palmcolor As Global.System.Nullable(Of Integer), ByVal Original_size As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDSignSymbols, Long)
            If (IDFrame.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IDFrame.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (code.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(code.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (x.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(x.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (y.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(y.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (z.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(z.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (hand.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(hand.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (handcolor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(handcolor.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (palmcolor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(palmcolor.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (size.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(size.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_IDSignSymbols, Long)
            If (Original_IDFrame.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_IDFrame.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_code.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_code.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_x.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_x.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_y.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_y.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_z.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_z.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_hand.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_hand.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_handcolor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_handcolor.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_palmcolor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_palmcolor.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_size.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_size.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal IDFrame As Global.System.Nullable(Of Long), ByVal code As Global.System.Nullable(Of Integer), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Double), ByVal Original_IDSignSymbols As Long, ByVal Original_IDFrame As Global.System.Nullable(Of Long), ByVal Original_code As Global.System.Nullable(Of Integer), ByVal Original_x As Global.System.Nullable(Of Integer), ByVal Original_y As Global.System.Nullable(Of Integer), ByVal Original_z As Global.System.Nullable(Of Integer), ByVal Original_hand As Global.System.Nullable(Of Integer), ByVal Original_handcolor As Global.System.Nullable(Of Integer), ByVal Original_palmcolor As Global.System.Nullable(Of Integer), ByVal Original_size As Global.System.Nullable(Of Double)) As Integer
            Return Me.Update(Original_IDSignSymbols, IDFrame, code, x, y, z, hand, handcolor, palmcolor, size, Original_IDSignSymbols, Original_IDFrame, Original_code, Original_x, Original_y, Original_z, Original_hand, Original_handcolor, Original_palmcolor, Original_size)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, False)> _
        Public Overloads Overridable Function DeletebyIDFrame(ByVal IDFrame As Global.System.Nullable(Of Long)) As Integer
            Dim command As SQLiteCommand = Me.CommandCollection(1)
            If (IDFrame.HasValue = True) Then
                command.Parameters(0).Value = CType(IDFrame.Value, Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function GetID(ByVal IDFrame As Global.System.Nullable(Of Long), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Double), ByVal code As Global.System.Nullable(Of Integer)) As Object
            Dim command As SQLiteCommand = Me.CommandCollection(3)
            If (IDFrame.HasValue = True) Then
                command.Parameters(0).Value = CType(IDFrame.Value, Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (x.HasValue = True) Then
                command.Parameters(1).Value = CType(x.Value, Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (y.HasValue = True) Then
                command.Parameters(2).Value = CType(y.Value, Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (z.HasValue = True) Then
                command.Parameters(3).Value = CType(z.Value, Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (hand.HasValue = True) Then
                command.Parameters(4).Value = CType(hand.Value, Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (handcolor.HasValue = True) Then
                command.Parameters(5).Value = CType(handcolor.Value, Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (palmcolor.HasValue = True) Then
                command.Parameters(6).Value = CType(palmcolor.Value, Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (size.HasValue = True) Then
                command.Parameters(7).Value = CType(size.Value, Double)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (code.HasValue = True) Then
                command.Parameters(8).Value = CType(code.Value, Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue, Object)
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, False)> _
        Public Overloads Overridable Function InsertQuery(ByVal IDFrame As Global.System.Nullable(Of Long), ByVal code As Global.System.Nullable(Of Integer), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Double)) As Integer
            Dim command As SQLiteCommand = Me.CommandCollection(4)
            If (IDFrame.HasValue = True) Then
                command.Parameters(0).Value = CType(IDFrame.Value, Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (code.HasValue = True) Then
                command.Parameters(1).Value = CType(code.Value, Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (x.HasValue = True) Then
                command.Parameters(2).Value = CType(x.Value, Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (y.HasValue = True) Then
                command.Parameters(3).Value = CType(y.Value, Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (z.HasValue = True) Then
                command.Parameters(4).Value = CType(z.Value, Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (hand.HasValue = True) Then
                command.Parameters(5).Value = CType(hand.Value, Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (handcolor.HasValue = True) Then
                command.Parameters(6).Value = CType(handcolor.Value, Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (palmcolor.HasValue = True) Then
                command.Parameters(7).Value = CType(palmcolor.Value, Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (size.HasValue = True) Then
                command.Parameters(8).Value = CType(size.Value, Double)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class
End Namespace
