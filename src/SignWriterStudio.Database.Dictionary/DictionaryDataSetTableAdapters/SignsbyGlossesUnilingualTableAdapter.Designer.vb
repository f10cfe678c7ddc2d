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
    Public Class SignsbyGlossesUnilingualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.SQLite.SQLiteConnection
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

        Public Property PublicConnection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                Return Me.Connection
            End Get
            Set(value As Global.System.Data.SQLite.SQLiteConnection)
                Me.Connection = value
            End Set
        End Property

        Public Sub AssignConnection(conn As Global.System.Data.SQLite.SQLiteConnection, Optional trans As System.Data.SQLite.SQLiteTransaction = Nothing)
            Connection = conn
            Transaction = trans
            Adapter.AcceptChangesDuringUpdate = False
            Adapter.ContinueUpdateOnError = False
        End Sub
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SignsbyGlossesUnilingual"
            tableMapping.ColumnMappings.Add("gloss1", "gloss1")
            tableMapping.ColumnMappings.Add("glosses1", "glosses1")
            tableMapping.ColumnMappings.Add("IDDictionaryGloss1", "IDDictionaryGloss1")
            tableMapping.ColumnMappings.Add("Culture1", "Culture1")
            tableMapping.ColumnMappings.Add("IDDictionary", "IDDictionary")
            tableMapping.ColumnMappings.Add("IDSignLanguage", "IDSignLanguage")
            tableMapping.ColumnMappings.Add("IDSignPuddle", "IDSignPuddle")
            tableMapping.ColumnMappings.Add("isPrivate", "isPrivate")
            tableMapping.ColumnMappings.Add("SWriting", "SWriting")
            tableMapping.ColumnMappings.Add("Photo", "Photo")
            tableMapping.ColumnMappings.Add("Sign", "Sign")
            tableMapping.ColumnMappings.Add("SWritingSource", "SWritingSource")
            tableMapping.ColumnMappings.Add("PhotoSource", "PhotoSource")
            tableMapping.ColumnMappings.Add("SignSource", "SignSource")
            tableMapping.ColumnMappings.Add("GUID", "GUID")
            tableMapping.ColumnMappings.Add("LastModified", "LastModified")
            tableMapping.ColumnMappings.Add("Sorting", "Sorting")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.test1ConnectionString
        End Sub
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Dictionary.IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, Sign, SWritingSource, PhotoSource, SignSource, GUID, LastModified, " & vbCrLf & _ 
                "                         TableLanguage1.IDDictionaryGloss AS IDDictionaryGloss1, TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, " & vbCrLf & _ 
                "                         TableLanguage1.glosses AS glosses1, Dictionary.Sorting" & vbCrLf & _ 
                "FROM            Dictionary LEFT OUTER JOIN" & vbCrLf & _ 
                "                         DictionaryGloss TableLanguage1 ON Dictionary.IDDictionary = TableLanguage1.IDDictionary" & vbCrLf & _ 
                "WHERE        (Dictionary.IDSignLanguage = @IDSL) AND (((TableLanguage1.IDCulture = @Lang1) OR" & vbCrLf & _ 
                "                         (TableLanguage1.IDCulture IS NULL)) AND ((TableLanguage1.gloss LIKE @search) OR" & vbCrLf & _ 
                "                         (TableLanguage1.glosses LIKE @search)))" & vbCrLf & _ 
                "GROUP BY Dictionary.IDDictionary" & vbCrLf & _ 
                "ORDER BY Dictionary.Sorting "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "Culture1"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@search"
            param.DbType = Global.System.Data.DbType.[String]
            param.Size = 2147483647
            param.SourceColumn = "gloss1"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        COUNT(Dictionary.IDDictionary ) AS Expr1 " & vbCrLf & _ 
                "                          FROM            Dictionary LEFT OUTER JOIN" & vbCrLf & _ 
                "                                                    DictionaryGloss ON Dictionary.IDDictionary = " & vbCr & vbCrLf & _ 
                "DictionaryGloss.IDDictionary" & vbCrLf & _ 
                "                          WHERE        (Dictionary.IDSignLanguage = @IDSL) AND (DictionaryGloss.IDCulture = " & vbCr & vbCrLf & _ 
                "@Lang1 OR" & vbCrLf & _ 
                "                                                    DictionaryGloss.IDCulture IS NULL) "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDCulture"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = " SELECT          Dictionary.IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, Sign, " & vbCr & vbCrLf & _ 
                "SWritingSource, PhotoSource, SignSource, GUID, LastModified,  TableLanguage1.IDDictionaryGloss AS " & vbCr & vbCrLf & _ 
                "IDDictionaryGloss1, " & vbCrLf & _ 
                "                                TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, " & vbCr & vbCrLf & _ 
                "TableLanguage1.glosses AS glosses1 , Dictionary.Sorting" & vbCrLf & _ 
                "                                 " & vbCrLf & _ 
                "                                 FROM               Dictionary  LEFT OUTER JOIN DictionaryGloss   " & vbCr & vbCrLf & _ 
                "TableLanguage1 ON Dictionary.IDDictionary = TableLanguage1.IDDictionary  " & vbCrLf & _ 
                "WHERE           (Dictionary.IDSignLanguage = @IDSL) AND (" & vbCrLf & _ 
                "((TableLanguage1.IDCulture = @Lang1 ) OR (TableLanguage1.IDCulture IS NULL) )) GROUP BY Dictionary.IDDictionary  ORDER BY " & vbCr & vbCrLf & _ 
                " Dictionary.Sorting "
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "Culture1"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = " SELECT          Dictionary.IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, Sign, " & vbCr & vbCrLf & _ 
                "SWritingSource, PhotoSource, SignSource, GUID, LastModified,  TableLanguage1.IDDictionaryGloss AS " & vbCr & vbCrLf & _ 
                "IDDictionaryGloss1, " & vbCrLf & _ 
                "                                TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, " & vbCr & vbCrLf & _ 
                "TableLanguage1.glosses AS glosses1 , Dictionary.Sorting" & vbCrLf & _ 
                "                                 " & vbCrLf & _ 
                "                                 FROM               Dictionary  LEFT OUTER JOIN DictionaryGloss   " & vbCr & vbCrLf & _ 
                "TableLanguage1 ON Dictionary.IDDictionary = TableLanguage1.IDDictionary  " & vbCrLf & _ 
                "WHERE           (Dictionary.IDSignLanguage = @IDSL) AND (" & vbCrLf & _ 
                "((TableLanguage1.IDCulture = @Lang1 ) OR (TableLanguage1.IDCulture IS NULL) )) GROUP BY Dictionary.IDDictionary" & vbCrLf & _ 
                "ORDER BY Dictionary.Sorting LIMIT @Limit"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Limit"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fillby(ByVal dataTable As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable, ByVal IDSL As Global.System.Nullable(Of Long), ByVal Lang1 As Global.System.Nullable(Of Long), ByVal search As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang1.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (search Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(search,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal IDSL As Global.System.Nullable(Of Long), ByVal Lang1 As Global.System.Nullable(Of Long), ByVal search As String) As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang1.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (search Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(search,String)
            End If
            Dim dataTable As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable = New Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAll(ByVal dataTable As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable, ByVal IDSL As Global.System.Nullable(Of Long), ByVal Lang1 As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang1.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAll(ByVal IDSL As Global.System.Nullable(Of Long), ByVal Lang1 As Global.System.Nullable(Of Long)) As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang1.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable = New Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTop(ByVal dataTable As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable, ByVal IDSL As Global.System.Nullable(Of Integer), ByVal Lang1 As Global.System.Nullable(Of Integer), ByVal Limit As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Limit,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByTop(ByVal IDSL As Global.System.Nullable(Of Integer), ByVal Lang1 As Global.System.Nullable(Of Integer), ByVal Limit As Integer) As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Limit,Integer)
            Dim dataTable As Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable = New Global.SignWriterStudio.Database.Dictionary.DictionaryDataSet.SignsbyGlossesUnilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Count(ByVal IDSL As Global.System.Nullable(Of Long), ByVal Lang1 As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (IDSL.HasValue = true) Then
                command.Parameters(0).Value = CType(IDSL.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                command.Parameters(1).Value = CType(Lang1.Value,Long)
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

    End Class
    
End Namespace
