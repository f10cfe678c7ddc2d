
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class FavoritesTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
    
    Private _connection As Global.System.Data.SQLite.SQLiteConnection
    
    Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
    
    Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
    
    Private _clearBeforeFill As Boolean

    ' <summary>
    ' Public access to connection.
    ' </summary>
    ' <remarks>
    ' Used to connect to connection (with transaction) to adapter.
    ' </remarks>
    Public Property PublicConnection() As Global.System.Data.SQLite.SQLiteConnection
        Get
            Return Me.Connection
        End Get
        Set(ByVal value As System.Data.SQLite.SQLiteConnection)
            Me.Connection = value
        End Set
    End Property

    ' <summary>
    ' Assign a connection with a transaction too an adapter
    ' </summary>
    ' <remarks>
    ' This is used instead of adapter.Connection = Connection
    ' </remarks>
    Public Sub AssignConnection(ByVal conn As System.Data.SQLite.SQLiteConnection, Optional ByVal trans As System.Data.SQLite.SQLiteTransaction = Nothing)
        ' Assign connection
        Me.Connection = conn
        ' Assign transaction, if any
        If trans IsNot Nothing Then
            Me.Adapter.InsertCommand.Transaction = trans
            Me.Adapter.DeleteCommand.Transaction = trans
            Me.Adapter.UpdateCommand.Transaction = trans
        End If
        ' we set the data adapter accept change during update to False, this ensures that the adapter doesn't change the row changes state to unchanged after 
        ' performing an update. This enables the data adapter to update the modified or add new rows several times, in a transaction. 
        Me.Adapter.AcceptChangesDuringUpdate = False
        ' we set the ContinueUpdateOnError to false, so that a concurancey violation or other exception will throw, thus bubbling up to the caller.
        Me.Adapter.ContinueUpdateOnError = False
    End Sub
    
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
        tableMapping.DataSetTable = "Favorites"
        tableMapping.ColumnMappings.Add("FavoriteName", "FavoriteName")
        tableMapping.ColumnMappings.Add("Bottom", "Bottom")
        tableMapping.ColumnMappings.Add("Left", "Left")
        tableMapping.ColumnMappings.Add("Height", "Height")
        tableMapping.ColumnMappings.Add("Width", "Width")
        tableMapping.ColumnMappings.Add("img", "img")
        tableMapping.ColumnMappings.Add("IDFavorites", "IDFavorites")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Favorites] WHERE (([IDFavorites] = @Original_IDFavorites) AND ((@Is"& _ 
            "Null_FavoriteName = 1 AND [FavoriteName] IS NULL) OR ([FavoriteName] = @Origina"& _ 
            "l_FavoriteName)) AND ((@IsNull_Bottom = 1 AND [Bottom] IS NULL) OR ([Bottom] = "& _ 
            "@Original_Bottom)) AND ((@IsNull_Left = 1 AND [Left] IS NULL) OR ([Left] = @Ori"& _ 
            "ginal_Left)) AND ((@IsNull_Height = 1 AND [Height] IS NULL) OR ([Height] = @Ori"& _ 
            "ginal_Height)) AND ((@IsNull_Width = 1 AND [Width] IS NULL) OR ([Width] = @Orig"& _ 
            "inal_Width)) AND ((@IsNull_img = 1 AND [img] IS NULL) OR ([img] = @Original_img"& _ 
            ")))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_IDFavorites"
        param.DbType = Global.System.Data.DbType.Int64
        param.DbType = Global.System.Data.DbType.Int64
        param.SourceColumn = "IDFavorites"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_FavoriteName"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "FavoriteName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_FavoriteName"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "FavoriteName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Bottom"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Bottom"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Left"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Left"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Height"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Height"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Width"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Width"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_img"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "img"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_img"
        param.DbType = Global.System.Data.DbType.Binary
        param.DbType = Global.System.Data.DbType.Binary
        param.SourceColumn = "img"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [Favorites] ([FavoriteName], [Bottom], [Left], [Height], [Width], [im"& _ 
            "g]) VALUES (@FavoriteName, @Bottom, @Left, @Height, @Width, @img)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@FavoriteName"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "FavoriteName"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Bottom"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Left"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Height"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Width"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@img"
        param.DbType = Global.System.Data.DbType.Binary
        param.DbType = Global.System.Data.DbType.Binary
        param.SourceColumn = "img"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [Favorites] SET [FavoriteName] = @FavoriteName, [Bottom] = @Bottom, [Left]"& _ 
            " = @Left, [Height] = @Height, [Width] = @Width, [img] = @img WHERE (([IDFavorit"& _ 
            "es] = @Original_IDFavorites) AND ((@IsNull_FavoriteName = 1 AND [FavoriteName] "& _ 
            "IS NULL) OR ([FavoriteName] = @Original_FavoriteName)) AND ((@IsNull_Bottom = 1 "& _ 
            "AND [Bottom] IS NULL) OR ([Bottom] = @Original_Bottom)) AND ((@IsNull_Left = 1 "& _ 
            "AND [Left] IS NULL) OR ([Left] = @Original_Left)) AND ((@IsNull_Height = 1 AND "& _ 
            "[Height] IS NULL) OR ([Height] = @Original_Height)) AND ((@IsNull_Width = 1 AND"& _ 
            " [Width] IS NULL) OR ([Width] = @Original_Width)) AND ((@IsNull_img = 1 AND [img"& _ 
            "] IS NULL) OR ([img] = @Original_img)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@FavoriteName"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "FavoriteName"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Bottom"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Left"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Height"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Width"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@img"
        param.DbType = Global.System.Data.DbType.Binary
        param.DbType = Global.System.Data.DbType.Binary
        param.SourceColumn = "img"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_IDFavorites"
        param.DbType = Global.System.Data.DbType.Int64
        param.DbType = Global.System.Data.DbType.Int64
        param.SourceColumn = "IDFavorites"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_FavoriteName"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "FavoriteName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_FavoriteName"
        param.DbType = Global.System.Data.DbType.String
        param.SourceColumn = "FavoriteName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Bottom"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Bottom"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Left"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Left"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Height"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Height"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Width"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "Width"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@IsNull_img"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.SourceColumn = "img"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Original_img"
        param.DbType = Global.System.Data.DbType.Binary
        param.DbType = Global.System.Data.DbType.Binary
        param.SourceColumn = "img"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
        Me._connection.ConnectionString = My.MySettings.Default.SettingsConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(4) {}
        Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT IDFavorites, FavoriteName, Bottom, [Left], Height, Width, img FROM Favori"& _ 
            "tes"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(1).Connection = New Global.System.Data.SQLite.SQLiteConnection(My.MySettings.Default.SettingsConnectionString)
        Me._commandCollection(1).CommandText = "DELETE FROM Favorites"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (IDFavorites = @Id)"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Id"
        param.DbType = Global.System.Data.DbType.Int64
        param.DbType = Global.System.Data.DbType.Int64
        param.Size = 8
        param.SourceColumn = "IDFavorites"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._commandCollection(1).Parameters.Add(param)
        Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(2).Connection = New Global.System.Data.SQLite.SQLiteConnection(My.MySettings.Default.SettingsConnectionString)
        Me._commandCollection(2).CommandText = "SELECT FavoriteName, img FROM Favorites WHERE (FavoriteName = @Name)"
        Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Name"
        param.DbType = Global.System.Data.DbType.String
        param.Size = 2147483647
        param.SourceColumn = "FavoriteName"
        Me._commandCollection(2).Parameters.Add(param)
        Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(3).Connection = New Global.System.Data.SQLite.SQLiteConnection(My.MySettings.Default.SettingsConnectionString)
        Me._commandCollection(3).CommandText = "SELECT IDFavorites, img FROM Favorites WHERE (FavoriteName = @Name)"
        Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Name"
        param.DbType = Global.System.Data.DbType.String
        param.Size = 2147483647
        param.SourceColumn = "FavoriteName"
        Me._commandCollection(3).Parameters.Add(param)
        Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(4).Connection = New Global.System.Data.SQLite.SQLiteConnection(My.MySettings.Default.SettingsConnectionString)
        Me._commandCollection(4).CommandText = "INSERT INTO Favorites"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (FavoriteName, Bottom, [Left], Height, Width"& _ 
            ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (@FavoriteName, @Bottom, @Left, @Height, @Width)"
        Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@FavoriteName"
        param.DbType = Global.System.Data.DbType.String
        param.Size = 2147483647
        param.SourceColumn = "FavoriteName"
        Me._commandCollection(4).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Bottom"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "Bottom"
        Me._commandCollection(4).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Left"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "Left"
        Me._commandCollection(4).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Height"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "Height"
        Me._commandCollection(4).Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Width"
        param.DbType = Global.System.Data.DbType.Int32
        param.DbType = Global.System.Data.DbType.Int32
        param.Size = 4
        param.SourceColumn = "Width"
        Me._commandCollection(4).Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As SettingsDataSet.FavoritesDataTable) As Integer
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
    Public Overloads Overridable Function GetData() As SettingsDataSet.FavoritesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As SettingsDataSet.FavoritesDataTable = New SettingsDataSet.FavoritesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As SettingsDataSet.FavoritesDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As SettingsDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "Favorites")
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal Original_IDFavorites As Long, ByVal Original_FavoriteName As String, ByVal Original_Bottom As Global.System.Nullable(Of Integer), ByVal Original_Left As Global.System.Nullable(Of Integer), ByVal Original_Height As Global.System.Nullable(Of Integer), ByVal Original_Width As Global.System.Nullable(Of Integer), ByVal Original_img() As Byte) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDFavorites,Long)
        If (Original_FavoriteName Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FavoriteName,String)
        End If
        If (Original_Bottom.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Bottom.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_Left.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Left.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_Height.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Height.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_Width.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Width.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_img Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_img,Byte())
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal FavoriteName As String, ByVal Bottom As Global.System.Nullable(Of Integer), ByVal Left As Global.System.Nullable(Of Integer), ByVal Height As Global.System.Nullable(Of Integer), ByVal Width As Global.System.Nullable(Of Integer), ByVal img() As Byte) As Integer
        If (FavoriteName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FavoriteName,String)
        End If
        If (Bottom.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Bottom.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Left.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Left.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Height.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Height.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Width.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Width.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (img Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(img,Byte())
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal FavoriteName As String, ByVal Bottom As Global.System.Nullable(Of Integer), ByVal Left As Global.System.Nullable(Of Integer), ByVal Height As Global.System.Nullable(Of Integer), ByVal Width As Global.System.Nullable(Of Integer), ByVal img() As Byte, ByVal Original_IDFavorites As Long, ByVal Original_FavoriteName As String, ByVal Original_Bottom As Global.System.Nullable(Of Integer), ByVal Original_Left As Global.System.Nullable(Of Integer), ByVal Original_Height As Global.System.Nullable(Of Integer), ByVal Original_Width As Global.System.Nullable(Of Integer), ByVal Original_img() As Byte) As Integer
        If (FavoriteName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FavoriteName,String)
        End If
        If (Bottom.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Bottom.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Left.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Left.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Height.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Height.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Width.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Width.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (img Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(img,Byte())
        End If
        Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_IDFavorites,Long)
        If (Original_FavoriteName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_FavoriteName,String)
        End If
        If (Original_Bottom.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Bottom.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_Left.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Left.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_Height.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Height.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_Width.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Width.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_img Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_img,Byte())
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
    Public Overloads Overridable Function DeleteQuery(ByVal Id As Long) As Integer
        Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
        command.Parameters(0).Value = CType(Id,Long)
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
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function FindName(ByVal Name As String) As Object
        Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
        If (Name Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Name,String)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function GetId(ByVal Name As String) As Object
        Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
        If (Name Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(Name,String)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
    Public Overloads Overridable Function InsertNew(ByVal FavoriteName As String, ByVal Bottom As Global.System.Nullable(Of Integer), ByVal Left As Global.System.Nullable(Of Integer), ByVal Height As Global.System.Nullable(Of Integer), ByVal Width As Global.System.Nullable(Of Integer)) As Integer
        Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
        If (FavoriteName Is Nothing) Then
            command.Parameters(0).Value = Global.System.DBNull.Value
        Else
            command.Parameters(0).Value = CType(FavoriteName,String)
        End If
        If (Bottom.HasValue = true) Then
            command.Parameters(1).Value = CType(Bottom.Value,Integer)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Left.HasValue = true) Then
            command.Parameters(2).Value = CType(Left.Value,Integer)
        Else
            command.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Height.HasValue = true) Then
            command.Parameters(3).Value = CType(Height.Value,Integer)
        Else
            command.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Width.HasValue = true) Then
            command.Parameters(4).Value = CType(Width.Value,Integer)
        Else
            command.Parameters(4).Value = Global.System.DBNull.Value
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
