Option Strict Off
Option Explicit On

Partial Public Class DictionaryDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SignsbyGlossesBilingualDataTable
        Inherits Global.System.Data.TypedTableBase(Of SignsbyGlossesBilingualRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PuddleVideoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuddleVideoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SignsbyGlossesBilingualRow
            Get
                Return CType(Me.Rows(index),SignsbyGlossesBilingualRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignsbyGlossesBilingualRowChanging As SignsbyGlossesBilingualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignsbyGlossesBilingualRowChanged As SignsbyGlossesBilingualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignsbyGlossesBilingualRowDeleting As SignsbyGlossesBilingualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SignsbyGlossesBilingualRowDeleted As SignsbyGlossesBilingualRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSignsbyGlossesBilingualRow(ByVal row As SignsbyGlossesBilingualRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSignsbyGlossesBilingualRow(ByVal gloss1 As String, ByVal glosses1 As String, ByVal gloss2 As String, ByVal glosses2 As String, ByVal IDDictionaryGloss1 As Long, ByVal Culture1 As Long, ByVal IDDictionaryGloss2 As Long, ByVal Culture2 As Long, ByVal IDDictionary As Long, ByVal IDSignLanguage As Long, ByVal IDSignPuddle As String, ByVal isPrivate As Boolean, ByVal SWriting() As Byte, ByVal Photo() As Byte, ByVal Sign() As Byte, ByVal SWritingSource As String, ByVal PhotoSource As String, ByVal SignSource As String, ByVal GUID As Global.System.Guid, ByVal LastModified As Date, ByVal Sorting As String, ByVal PuddleVideoLink As String) As SignsbyGlossesBilingualRow
            Dim rowSignsbyGlossesBilingualRow As SignsbyGlossesBilingualRow = CType(Me.NewRow,SignsbyGlossesBilingualRow)
            Dim columnValuesArray() As Object = New Object() {gloss1, glosses1, gloss2, glosses2, IDDictionaryGloss1, Culture1, IDDictionaryGloss2, Culture2, IDDictionary, IDSignLanguage, IDSignPuddle, isPrivate, SWriting, Photo, Sign, SWritingSource, PhotoSource, SignSource, GUID, LastModified, Sorting, PuddleVideoLink}
            rowSignsbyGlossesBilingualRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSignsbyGlossesBilingualRow)
            Return rowSignsbyGlossesBilingualRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDDictionary(ByVal IDDictionary As Long) As SignsbyGlossesBilingualRow
            Return CType(Me.Rows.Find(New Object() {IDDictionary}),SignsbyGlossesBilingualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignsbyGlossesBilingualDataTable = CType(MyBase.Clone,SignsbyGlossesBilingualDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignsbyGlossesBilingualDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngloss1 = MyBase.Columns("gloss1")
            Me.columnglosses1 = MyBase.Columns("glosses1")
            Me.columngloss2 = MyBase.Columns("gloss2")
            Me.columnglosses2 = MyBase.Columns("glosses2")
            Me.columnIDDictionaryGloss1 = MyBase.Columns("IDDictionaryGloss1")
            Me.columnCulture1 = MyBase.Columns("Culture1")
            Me.columnIDDictionaryGloss2 = MyBase.Columns("IDDictionaryGloss2")
            Me.columnCulture2 = MyBase.Columns("Culture2")
            Me.columnIDDictionary = MyBase.Columns("IDDictionary")
            Me.columnIDSignLanguage = MyBase.Columns("IDSignLanguage")
            Me.columnIDSignPuddle = MyBase.Columns("IDSignPuddle")
            Me.columnisPrivate = MyBase.Columns("isPrivate")
            Me.columnSWriting = MyBase.Columns("SWriting")
            Me.columnPhoto = MyBase.Columns("Photo")
            Me.columnSign = MyBase.Columns("Sign")
            Me.columnSWritingSource = MyBase.Columns("SWritingSource")
            Me.columnPhotoSource = MyBase.Columns("PhotoSource")
            Me.columnSignSource = MyBase.Columns("SignSource")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnLastModified = MyBase.Columns("LastModified")
            Me.columnSorting = MyBase.Columns("Sorting")
            Me.columnPuddleVideoLink = MyBase.Columns("PuddleVideoLink")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngloss1 = New Global.System.Data.DataColumn("gloss1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngloss1)
            Me.columnglosses1 = New Global.System.Data.DataColumn("glosses1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglosses1)
            Me.columngloss2 = New Global.System.Data.DataColumn("gloss2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngloss2)
            Me.columnglosses2 = New Global.System.Data.DataColumn("glosses2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglosses2)
            Me.columnIDDictionaryGloss1 = New Global.System.Data.DataColumn("IDDictionaryGloss1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDictionaryGloss1)
            Me.columnCulture1 = New Global.System.Data.DataColumn("Culture1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCulture1)
            Me.columnIDDictionaryGloss2 = New Global.System.Data.DataColumn("IDDictionaryGloss2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDictionaryGloss2)
            Me.columnCulture2 = New Global.System.Data.DataColumn("Culture2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCulture2)
            Me.columnIDDictionary = New Global.System.Data.DataColumn("IDDictionary", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDictionary)
            Me.columnIDSignLanguage = New Global.System.Data.DataColumn("IDSignLanguage", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSignLanguage)
            Me.columnIDSignPuddle = New Global.System.Data.DataColumn("IDSignPuddle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSignPuddle)
            Me.columnisPrivate = New Global.System.Data.DataColumn("isPrivate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisPrivate)
            Me.columnSWriting = New Global.System.Data.DataColumn("SWriting", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWriting)
            Me.columnPhoto = New Global.System.Data.DataColumn("Photo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoto)
            Me.columnSign = New Global.System.Data.DataColumn("Sign", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSign)
            Me.columnSWritingSource = New Global.System.Data.DataColumn("SWritingSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWritingSource)
            Me.columnPhotoSource = New Global.System.Data.DataColumn("PhotoSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotoSource)
            Me.columnSignSource = New Global.System.Data.DataColumn("SignSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignSource)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnLastModified = New Global.System.Data.DataColumn("LastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModified)
            Me.columnSorting = New Global.System.Data.DataColumn("Sorting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSorting)
            Me.columnPuddleVideoLink = New Global.System.Data.DataColumn("PuddleVideoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuddleVideoLink)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDictionary}, true))
            Me.columngloss1.MaxLength = 2147483647
            Me.columnglosses1.MaxLength = 2147483647
            Me.columngloss2.MaxLength = 2147483647
            Me.columnglosses2.MaxLength = 2147483647
            Me.columnIDDictionary.AllowDBNull = false
            Me.columnIDDictionary.Unique = true
            Me.columnIDDictionary.Caption = "Joinner.IDDictionary"
            Me.columnIDSignLanguage.Caption = "Joinner.IDSignLanguage"
            Me.columnIDSignPuddle.Caption = "Joinner.IDSignPuddle"
            Me.columnIDSignPuddle.MaxLength = 2147483647
            Me.columnisPrivate.Caption = "Joinner.isPrivate"
            Me.columnSWriting.Caption = "Joinner.SWriting"
            Me.columnPhoto.Caption = "Joinner.Photo"
            Me.columnSign.Caption = "Joinner.Sign"
            Me.columnSWritingSource.Caption = "Joinner.SWritingSource"
            Me.columnSWritingSource.MaxLength = 2147483647
            Me.columnPhotoSource.Caption = "Joinner.PhotoSource"
            Me.columnPhotoSource.MaxLength = 2147483647
            Me.columnSignSource.Caption = "Joinner.SignSource"
            Me.columnSignSource.MaxLength = 2147483647
            Me.columnGUID.Caption = "Joinner.GUID"
            Me.columnLastModified.Caption = "Joinner.LastModified"
            Me.columnSorting.MaxLength = 2147483647
            Me.columnPuddleVideoLink.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSignsbyGlossesBilingualRow() As SignsbyGlossesBilingualRow
            Return CType(Me.NewRow,SignsbyGlossesBilingualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignsbyGlossesBilingualRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignsbyGlossesBilingualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SignsbyGlossesBilingualRowChanged(Me, New SignsbyGlossesBilingualRowChangeEvent(CType(e.Row,SignsbyGlossesBilingualRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SignsbyGlossesBilingualRowChanging(Me, New SignsbyGlossesBilingualRowChangeEvent(CType(e.Row,SignsbyGlossesBilingualRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SignsbyGlossesBilingualRowDeleted(Me, New SignsbyGlossesBilingualRowChangeEvent(CType(e.Row,SignsbyGlossesBilingualRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SignsbyGlossesBilingualRowDeleting(Me, New SignsbyGlossesBilingualRowChangeEvent(CType(e.Row,SignsbyGlossesBilingualRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSignsbyGlossesBilingualRow(ByVal row As SignsbyGlossesBilingualRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DictionaryDataSet = New DictionaryDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SignsbyGlossesBilingualDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SignsbyGlossesUnilingualDataTable
        Inherits Global.System.Data.TypedTableBase(Of SignsbyGlossesUnilingualRow)
        
        Private columngloss1 As Global.System.Data.DataColumn
        
        Private columnglosses1 As Global.System.Data.DataColumn
        
        Private columnIDDictionaryGloss1 As Global.System.Data.DataColumn
        
        Private columnCulture1 As Global.System.Data.DataColumn
        
        Private columnIDDictionary As Global.System.Data.DataColumn
        
        Private columnIDSignLanguage As Global.System.Data.DataColumn
        
        Private columnIDSignPuddle As Global.System.Data.DataColumn
        
        Private columnisPrivate As Global.System.Data.DataColumn
        
        Private columnSWriting As Global.System.Data.DataColumn
        
        Private columnPhoto As Global.System.Data.DataColumn
        
        Private columnSign As Global.System.Data.DataColumn
        
        Private columnSWritingSource As Global.System.Data.DataColumn
        
        Private columnPhotoSource As Global.System.Data.DataColumn
        
        Private columnSignSource As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnLastModified As Global.System.Data.DataColumn
        
        Private columnSorting As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SignsbyGlossesUnilingual"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gloss1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngloss1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property glosses1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnglosses1
            End Get
        End Property
        
    End Class
    
    
End Class
