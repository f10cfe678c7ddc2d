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
    Public Class SignsbyGlossesBilingualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Property PublicConnection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                Return Me.Connection
            End Get
            Set
                Me.Connection = value
            End Set
        End Property
        
        Public Sub AssignConnection(ByVal conn As Global.System.Data.SQLite.SQLiteConnection, Optional ByVal trans As Global.System.Data.SQLite.SQLiteTransaction = Nothing)
            Me.Connection = conn
            Me.Transaction = trans
            Me.Adapter.AcceptChangesDuringUpdate = False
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
            tableMapping.DataSetTable = "SignsbyGlossesBilingual"
            tableMapping.ColumnMappings.Add("gloss1", "gloss1")
            tableMapping.ColumnMappings.Add("glosses1", "glosses1")
            tableMapping.ColumnMappings.Add("gloss2", "gloss2")
            tableMapping.ColumnMappings.Add("glosses2", "glosses2")
            tableMapping.ColumnMappings.Add("IDDictionaryGloss1", "IDDictionaryGloss1")
            tableMapping.ColumnMappings.Add("Culture1", "Culture1")
            tableMapping.ColumnMappings.Add("IDDictionaryGloss2", "IDDictionaryGloss2")
            tableMapping.ColumnMappings.Add("Culture2", "Culture2")
            tableMapping.ColumnMappings.Add("Joinner.IDDictionary", "IDDictionary")
            tableMapping.ColumnMappings.Add("Joinner.IDSignLanguage", "IDSignLanguage")
            tableMapping.ColumnMappings.Add("Joinner.IDSignPuddle", "IDSignPuddle")
            tableMapping.ColumnMappings.Add("Joinner.isPrivate", "isPrivate")
            tableMapping.ColumnMappings.Add("Joinner.SWriting", "SWriting")
            tableMapping.ColumnMappings.Add("Joinner.Photo", "Photo")
            tableMapping.ColumnMappings.Add("Joinner.Sign", "Sign")
            tableMapping.ColumnMappings.Add("Joinner.SWritingSource", "SWritingSource")
            tableMapping.ColumnMappings.Add("Joinner.PhotoSource", "PhotoSource")
            tableMapping.ColumnMappings.Add("Joinner.SignSource", "SignSource")
            tableMapping.ColumnMappings.Add("Joinner.GUID", "GUID")
            tableMapping.ColumnMappings.Add("Joinner.LastModified", "LastModified")
            tableMapping.ColumnMappings.Add("Sorting", "Sorting")
            tableMapping.ColumnMappings.Add("PuddleVideoLink", "PuddleVideoLink")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.test1ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Joinner.IDDictionary, Joinner.IDSignLanguage, Joinner.IDSignPuddle, Joinner.isPrivate, Joinner.SWriting, Joinner.Photo, Joinner.Sign, Joinner.SWritingSource, Joinner.PhotoSource, Joinner.SignSource, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Joinner.GUID, Joinner.LastModified, TableLanguage1.IDDictionaryGloss AS IDDictionaryGloss1, TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, TableLanguage1.glosses AS glosses1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         TableLanguage2.IDDictionaryGloss AS IDDictionaryGloss2, TableLanguage2.IDCulture AS Culture2, TableLanguage2.gloss AS gloss2, TableLanguage2.glosses AS glosses2, Joinner.Sorting as Sorting, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         Joinner.PuddleVideoLink as PuddleVideoLink"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            (SELECT        IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, Sign, SWritingSource, PhotoSource, SignSource, GUID, LastModified, Sorting, PuddleVideoLink"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                          FROM            Dictionary) Joinner LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                             (SELECT        IDDictionaryGloss, IDDictionary, IDCulture, gloss, glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               FROM            DictionaryGloss DictionaryGloss_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               WHERE        (IDCulture = @Lang1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                         (IDCulture IS NULL)) TableLanguage1 ON Joinner.IDDictionary = TableLanguage1.IDDictionary LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                             (SELECT        IDDictionaryGloss, IDDictionary, IDCulture, gloss, glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               FROM            DictionaryGloss DictionaryGloss_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               WHERE        (IDCulture = @Lang2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                         (IDCulture IS NULL)) TableLanguage2 ON Joinner.IDDictionary = TableLanguage2.IDDictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (gloss1 LIKE @search) AND (Joinner.IDSignLanguage = @IDSL) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         (glosses1 LIKE @search) AND (Joinner.IDSignLanguage = @IDSL) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         (gloss2 LIKE @search) AND (Joinner.IDSignLanguage = @IDSL) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                         (glosses2 LIKE @search) AND (Joinner.IDSignLanguage = @IDSL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "GROUP BY Joinner.IDDictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY Joinner.Sorting"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@search"
            param.DbType = Global.System.Data.DbType.Object
            param.Size = 1024
            param.SourceColumn = ""
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            Dictionary Joinner LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                             (SELECT        IDDictionaryGloss, IDDictionary, IDCulture, gloss, glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               FROM            DictionaryGloss DictionaryGloss_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               WHERE        (IDCulture = @Lang1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                         (IDCulture IS NULL)) TableLanguage1 ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.IDDictionary = TableLanguage1.IDDictionary LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                             (SELECT        IDDictionaryGloss, IDDictionary, IDCulture, gloss, glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               FROM            DictionaryGloss DictionaryGloss_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                               WHERE        (IDCulture = @Lang2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                         (IDCulture IS NULL)) TableLanguage2 ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.IDDictionary = TableLanguage2.IDDictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (Joinner.IDSignLanguage = @IDSL)"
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
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT          Joinner.IDDictionary, Joinner.IDSignLanguage, Joinner.IDSignPuddle, Joinner.isPrivate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.SWriting, Joinner.Photo, Joinner.Sign, Joinner.SWritingSource,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                 Joinner.PhotoSource, Joinner.SignSource, Joinner.GUID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.LastModified, TableLanguage1.IDDictionaryGloss AS IDDictionaryGloss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "TableLanguage1.glosses AS glosses1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage2.IDDictionaryGloss AS IDDictionaryGloss2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "TableLanguage2.IDCulture AS Culture2, TableLanguage2.gloss AS gloss2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage2.glosses AS glosses2, Joinner.Sorting as Sorting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM               (SELECT          IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Sign, SWritingSource, PhotoSource, SignSource, GUID, LastModified, Sorting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                 FROM               Dictionary) Joinner LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                    (SELECT          IDDictionaryGloss, IDDictionary, IDCulture, gloss, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       FROM               DictionaryGloss DictionaryGloss_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       WHERE           (IDCulture = @Lang1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                                       (IDCulture IS NULL)) TableLanguage1 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ON Joinner.IDDictionary = TableLanguage1.IDDictionary LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                    (SELECT          IDDictionaryGloss, IDDictionary, IDCulture, gloss, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       FROM               DictionaryGloss DictionaryGloss_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       WHERE           (IDCulture = @Lang2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                                       (IDCulture IS NULL)) TableLanguage2 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ON Joinner.IDDictionary = TableLanguage2.IDDictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE           (Joinner.IDSignLanguage = @IDSL)  GROUP BY Joinner.IDDictionary ORDER BY Joinner.Sorting "
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT          Joinner.IDDictionary, Joinner.IDSignLanguage, Joinner.IDSignPuddle, Joinner.isPrivate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.SWriting, Joinner.Photo, Joinner.Sign, Joinner.SWritingSource,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                 Joinner.PhotoSource, Joinner.SignSource, Joinner.GUID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.LastModified, TableLanguage1.IDDictionaryGloss AS IDDictionaryGloss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "TableLanguage1.glosses AS glosses1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage2.IDDictionaryGloss AS IDDictionaryGloss2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "TableLanguage2.IDCulture AS Culture2, TableLanguage2.gloss AS gloss2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage2.glosses AS glosses2, Joinner.Sorting  as Sorting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM               (SELECT          IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Sign, SWritingSource, PhotoSource, SignSource, GUID, LastModified, Sorting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                 FROM               Dictionary) Joinner LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                    (SELECT          IDDictionaryGloss, IDDictionary, IDCulture, gloss, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       FROM               DictionaryGloss DictionaryGloss_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       WHERE           (IDCulture = @Lang1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                                       (IDCulture IS NULL)) TableLanguage1 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ON Joinner.IDDictionary = TableLanguage1.IDDictionary LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                    (SELECT          IDDictionaryGloss, IDDictionary, IDCulture, gloss, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       FROM               DictionaryGloss DictionaryGloss_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       WHERE           (IDCulture = @Lang2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                                       (IDCulture IS NULL)) TableLanguage2 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ON Joinner.IDDictionary = TableLanguage2.IDDictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE           (Joinner.IDSignLanguage = @IDSL) AND  Joinner.IDDictionary =@ID GROUP BY Joinner.IDDictionary   ORDER BY Joinner.Sorting"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "IDDictionary"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT          Joinner.IDDictionary, Joinner.IDSignLanguage, Joinner.IDSignPuddle, Joinner.isPrivate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.SWriting, Joinner.Photo, Joinner.Sign, Joinner.SWritingSource,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                 Joinner.PhotoSource, Joinner.SignSource, Joinner.GUID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Joinner.LastModified, TableLanguage1.IDDictionaryGloss AS IDDictionaryGloss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage1.IDCulture AS Culture1, TableLanguage1.gloss AS gloss1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "TableLanguage1.glosses AS glosses1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage2.IDDictionaryGloss AS IDDictionaryGloss2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "TableLanguage2.IDCulture AS Culture2, TableLanguage2.gloss AS gloss2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                TableLanguage2.glosses AS glosses2, Joinner.Sorting as Sorting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM               (SELECT          IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Sign, SWritingSource, PhotoSource, SignSource, GUID, LastModified, Sorting"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                 FROM               Dictionary) Joinner LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                    (SELECT          IDDictionaryGloss, IDDictionary, IDCulture, gloss, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       FROM               DictionaryGloss DictionaryGloss_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       WHERE           (IDCulture = @Lang1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                                       (IDCulture IS NULL)) TableLanguage1 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ON Joinner.IDDictionary = TableLanguage1.IDDictionary LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                    (SELECT          IDDictionaryGloss, IDDictionary, IDCulture, gloss, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "glosses"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       FROM               DictionaryGloss DictionaryGloss_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                       WHERE           (IDCulture = @Lang2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "                                                                       (IDCulture IS NULL)) TableLanguage2 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ON Joinner.IDDictionary = TableLanguage2.IDDictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE           (Joinner.IDSignLanguage = @IDSL) GROUP BY Joinner.IDDictionary ORDER BY Joinner.Sorting LIMIT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "@Limit"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDSL"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = "IDSignLanguage"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang1"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Lang2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Limit"
            param.DbType = Global.System.Data.DbType.Int32
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.SourceColumn = ""
            Me._commandCollection(4).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fillby( _
                    ByVal dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable,  _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer),  _
                    ByVal search As Object) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (search Is Nothing) Then
                Throw New Global.System.ArgumentNullException("search")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(search,Object)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData( _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer),  _
                    ByVal search As Object) As DictionaryDataSet.SignsbyGlossesBilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (search Is Nothing) Then
                Throw New Global.System.ArgumentNullException("search")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(search,Object)
            End If
            Dim dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable = New DictionaryDataSet.SignsbyGlossesBilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAll( _
                    ByVal dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable,  _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByAll( _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer)) As DictionaryDataSet.SignsbyGlossesBilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable = New DictionaryDataSet.SignsbyGlossesBilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByID( _
                    ByVal dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable,  _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal ID As Long,  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ID,Long)
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByID( _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal ID As Long,  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer)) As DictionaryDataSet.SignsbyGlossesBilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (IDSL.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(IDSL.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ID,Long)
            If (Lang1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable = New DictionaryDataSet.SignsbyGlossesBilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTop( _
                    ByVal dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable,  _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer),  _
                    ByVal Limit As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Limit,Integer)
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
        Public Overloads Overridable Function GetDataByTop( _
                    ByVal IDSL As Global.System.Nullable(Of Integer),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer),  _
                    ByVal Limit As Integer) As DictionaryDataSet.SignsbyGlossesBilingualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
            If (Lang2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Limit,Integer)
            Dim dataTable As DictionaryDataSet.SignsbyGlossesBilingualDataTable = New DictionaryDataSet.SignsbyGlossesBilingualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Count( _
                    ByVal IDSL As Global.System.Nullable(Of Long),  _
                    ByVal Lang1 As Global.System.Nullable(Of Integer),  _
                    ByVal Lang2 As Global.System.Nullable(Of Integer)) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (IDSL.HasValue = true) Then
                command.Parameters(0).Value = CType(IDSL.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Lang1.HasValue = true) Then
                command.Parameters(1).Value = CType(Lang1.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Lang2.HasValue = true) Then
                command.Parameters(2).Value = CType(Lang2.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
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
