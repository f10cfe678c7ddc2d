Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class FavSymbolsTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
    
    Private _connection As Global.System.Data.SQLite.SQLiteConnection
    
    Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
    
    Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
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
                    CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "FavSymbols"
        tableMapping.ColumnMappings.Add("IDFavSymbols", "IDFavSymbols")
        tableMapping.ColumnMappings.Add("IDFavorites", "IDFavorites")
        tableMapping.ColumnMappings.Add("sym_code", "sym_code")
        tableMapping.ColumnMappings.Add("x", "x")
        tableMapping.ColumnMappings.Add("y", "y")
        tableMapping.ColumnMappings.Add("z", "z")
        tableMapping.ColumnMappings.Add("hand", "hand")
        tableMapping.ColumnMappings.Add("handcolor", "handcolor")
        tableMapping.ColumnMappings.Add("palmcolor", "palmcolor")
        tableMapping.ColumnMappings.Add("size", "size")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [FavSymbols] ([IDFavSymbols], [IDFavorites], [sym_code], [x], [y], [z"& _ 
            "], [hand], [handcolor], [palmcolor], [size]) VALUES (@IDFavSymbols, @IDFavorites"& _ 
            ", @sym_code, @x, @y, @z, @hand, @handcolor, @palmcolor, @size)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IDFavSymbols"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "IDFavSymbols"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IDFavorites"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "IDFavorites"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@sym_code"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "sym_code"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@x"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "x"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@y"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "y"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@z"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "z"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@hand"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "hand"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@handcolor"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "handcolor"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@palmcolor"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "palmcolor"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@size"
        param.DbType = Global.System.Data.DbType.Single
        param.DbType = Global.System.Data.DbType.Single
        param.SourceColumn = "size"
        Me._adapter.InsertCommand.Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
        Me._connection.ConnectionString = Global.SignWriterStudio.Settings.SettingsDataSetTableAdapters.My.MySettings.Default.SettingsConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(3) {}
        Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT [IDFavSymbols], [IDFavorites], [sym_code], [x], [y], [z], [hand], [handcol"& _ 
            "or], [palmcolor], [size] FROM [FavSymbols]"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "DELETE FROM FavSymbols"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDFavorites = @IdFavorites)"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IdFavorites"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "IDFavorites"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._commandCollection(1).Parameters.Add(param)
        Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(2).Connection = Me.Connection
        Me._commandCollection(2).CommandText = "SELECT        IDFavSymbols, IDFavorites, sym_code, x, y, z, hand, hand"& _ 
            "color, palmcolor, size"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FavSymbols"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDFa"& _ 
            "vorites = @FavId) "
        Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@FavId"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "IDFavorites"
        Me._commandCollection(2).Parameters.Add(param)
        Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(3).Connection = Me.Connection
        Me._commandCollection(3).CommandText = "INSERT INTO FavSymbols"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (IDFavorites, sym_code, x, y, z, hand, han"& _ 
            "dcolor, palmcolor, size)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (@IDFavorites, @sym_code, @x, @y, @z, @hand, @handcolor, @p"& _ 
            "almcolor, @size)"
        Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IDFavorites"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "IDFavorites"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@sym_code"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "sym_code"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@x"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "x"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@y"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "y"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@z"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "z"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@hand"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "hand"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@handcolor"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "handcolor"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@palmcolor"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "palmcolor"
        Me._commandCollection(3).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@size"
        param.DbType = Global.System.Data.DbType.Decimal
        param.DbType = Global.System.Data.DbType.Single
        param.Size = 4
        param.SourceColumn = "size"
        Me._commandCollection(3).Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As SettingsDataSet.FavSymbolsDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As SettingsDataSet.FavSymbolsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As SettingsDataSet.FavSymbolsDataTable = New SettingsDataSet.FavSymbolsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillByFavId(ByVal dataTable As SettingsDataSet.FavSymbolsDataTable, ByVal FavId As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(2)
        If (FavId.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(FavId.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overloads Overridable Function GetDataByFavId(ByVal FavId As Global.System.Nullable(Of Integer)) As SettingsDataSet.FavSymbolsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(2)
        If (FavId.HasValue = true) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(FavId.Value,Integer)
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Dim dataTable As SettingsDataSet.FavSymbolsDataTable = New SettingsDataSet.FavSymbolsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As SettingsDataSet.FavSymbolsDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As SettingsDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "FavSymbols")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal IDFavSymbols As Global.System.Nullable(Of Integer), ByVal IDFavorites As Global.System.Nullable(Of Integer), ByVal sym_code As Global.System.Nullable(Of Integer), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Single)) As Integer
        If (IDFavSymbols.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDFavSymbols.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (IDFavorites.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(IDFavorites.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (sym_code.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(sym_code.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (x.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(x.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (y.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(y.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (z.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(z.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (hand.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(hand.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (handcolor.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(handcolor.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (palmcolor.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(palmcolor.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (size.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(size.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
    Public Overloads Overridable Function DeleteFav(ByVal IdFavorites As Global.System.Nullable(Of Integer)) As Integer
        Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
        If (IdFavorites.HasValue = true) Then
            command.Parameters(0).Value = CType(IdFavorites.Value,Integer)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
    Public Overloads Overridable Function InsertNew(ByVal IDFavorites As Global.System.Nullable(Of Integer), ByVal sym_code As Global.System.Nullable(Of Integer), ByVal x As Global.System.Nullable(Of Integer), ByVal y As Global.System.Nullable(Of Integer), ByVal z As Global.System.Nullable(Of Integer), ByVal hand As Global.System.Nullable(Of Integer), ByVal handcolor As Global.System.Nullable(Of Integer), ByVal palmcolor As Global.System.Nullable(Of Integer), ByVal size As Global.System.Nullable(Of Decimal)) As Integer
        Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
        If (IDFavorites.HasValue = true) Then
            command.Parameters(0).Value = CType(IDFavorites.Value,Integer)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (sym_code.HasValue = true) Then
            command.Parameters(1).Value = CType(sym_code.Value,Integer)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (x.HasValue = true) Then
            command.Parameters(2).Value = CType(x.Value,Integer)
        Else
            command.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (y.HasValue = true) Then
            command.Parameters(3).Value = CType(y.Value,Integer)
        Else
            command.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (z.HasValue = true) Then
            command.Parameters(4).Value = CType(z.Value,Integer)
        Else
            command.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (hand.HasValue = true) Then
            command.Parameters(5).Value = CType(hand.Value,Integer)
        Else
            command.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (handcolor.HasValue = true) Then
            command.Parameters(6).Value = CType(handcolor.Value,Integer)
        Else
            command.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (palmcolor.HasValue = true) Then
            command.Parameters(7).Value = CType(palmcolor.Value,Integer)
        Else
            command.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (size.HasValue = true) Then
            command.Parameters(8).Value = CType(size.Value,Decimal)
        Else
            command.Parameters(8).Value = Global.System.DBNull.Value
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
End Class
