' The example: plays the part of the editor that loads these assemblies. It makes each database
' from its shipped schema in the folder named on the command line, runs each job once on small
' data of its own and prints what came back.
Imports SignWriterStudio.Database.Dictionary
Imports SignWriterStudio.Database.Dictionary.DictionaryDataSetTableAdapters
Imports SignWriterStudio.Settings.SettingsDataSetTableAdapters
Imports SignWriterStudio.SWEditor
Imports SignWriterStudio.SymbolCache
Imports SignWriterStudio.SymbolCache.ISWA2010DataSetTableAdapters
Imports SignWriterStudio.UI
Imports SignWriterStudio.UI.swsuiDataSetTableAdapters

Module Program

    ''' <summary>
    ''' Returns 2 without a folder argument and 0 once every job has run. Each MakeDatabase comes
    ''' just before the jobs that use its file. RunSWEditor has no MakeDatabase of its own, so it
    ''' must follow RunSymbolCache: it reads the symbols 256, 257 and 300 that RunSymbolCache left
    ''' in ISWA2010.dat.
    ''' </summary>
    Function Main(ByVal args As String()) As Integer
        If args.Length < 1 Then
            Console.WriteLine("usage: mono Example.exe FOLDER")
            Return 2
        End If
        ' CreateDirectory does nothing when the folder already exists. Switching the working
        ' folder makes the relative file names used below, such as "data source=Settings.dat" and
        ' the one in AddSymbol, resolve inside that folder.
        Directory.CreateDirectory(args(0))
        Directory.SetCurrentDirectory(args(0))
        MakeDatabase("Settings.dat", "Settings.sql")
        RunSettings()
        MakeDatabase("swsui.dat", "swsui.sql")
        RunUI()
        MakeDatabase("ISWA2010.dat", "ISWA2010.sql")
        RunSymbolCache()
        RunSWEditor()
        MakeDatabase("test1.dat", "Dictionary.sql")
        RunDictionary()
        Return 0
    End Function

    ' Makes a database file in the working folder from a schema that ships beside this program.
    Sub MakeDatabase(ByVal file As String, ByVal schema As String)
        ' Deleting the old file makes each run start from the schema alone, so the fixed ids the
        ' jobs insert (setting 1, groups 1 and 2, and so on) meet no rows left from an earlier
        ' run.
        If System.IO.File.Exists(file) Then System.IO.File.Delete(file)
        Using conn As New System.Data.SQLite.SQLiteConnection("data source=" & file)
            conn.Open()
            ' The schema is looked up beside the executable through BaseDirectory, not in the
            ' working folder Main switched to. Its whole text goes into one command, which SQLite
            ' runs statement by statement.
            Using cmd As New System.Data.SQLite.SQLiteCommand(System.IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, schema)), conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' A setting saved and read back, a favourite with two symbols.
    Sub RunSettings()
        Dim settings As New SettingsTableAdapter()
        settings.Insert(1, "Language=ASL")
        ' Update takes the new value, then the key and the original value. The row changes only
        ' while it still holds "Language=ASL", so J1 prints setting 1 as Language=LSF.
        settings.Update("Language=LSF", 1, "Language=ASL")
        For Each row As SettingsDataSet.SettingsRow In settings.GetData()
            Console.WriteLine("J1 setting {0}: {1}", row.IDSettings, row.Settings)
        Next

        Dim favorites As New FavoritesTableAdapter()
        ' SettingsTests shows InsertNew("Moves", 5, 6, 7, 8) reading back Left as 6, so here Left
        ' prints 20.
        favorites.InsertNew("Hands", 10, 20, 30, 40)
        ' GetId returns Nothing for an unknown name, so CLng relies on the insert above having
        ' happened.
        Dim favId As Long = CLng(favorites.GetId("Hands"))
        Console.WriteLine("J2 favourite {0} found as '{1}' with id {2}", "Hands", favorites.FindName("Hands"), favId)
        Dim favSymbols As New FavSymbolsTableAdapter()
        ' The first argument ties both symbols to the favourite just added. The last is the size,
        ' a Decimal, which reads back as 1 and 1.5.
        favSymbols.InsertNew(CInt(favId), 256, 10, 20, 1, 0, 0, 0, 1D)
        favSymbols.InsertNew(CInt(favId), 512, 30, 40, 2, 1, 0, 0, 1.5D)
        For Each fav As SettingsDataSet.FavoritesRow In favorites.GetData()
            Console.WriteLine("J2 favourite {0} '{1}' at {2},{3} size {4}x{5}", fav.IDFavorites, fav.FavoriteName, fav.Left, fav.Bottom, fav.Width, fav.Height)
            For Each sym As SettingsDataSet.FavSymbolsRow In favSymbols.GetDataByFavId(CInt(fav.IDFavorites))
                Console.WriteLine("J3   symbol {0} at {1},{2} z {3} size {4}", sym.sym_code, sym.x, sym.y, sym.z, sym.size)
            Next
        Next
    End Sub

    ' Two groups with their items, translations in two cultures, a picture.
    Sub RunUI()
        Dim groups As New UIGroupsTableAdapter()
        ' The guid is written as a braced string and the date as now. The Toolbar group passes
        ' Nothing for both, so those two columns stay null.
        groups.Insert(1, "Menu", Guid.NewGuid().ToString("B"), Date.Now)
        groups.Insert(2, "Toolbar", Nothing, Nothing)
        Dim items As New UIItemsTableAdapter()
        ' The second value is the group: File and Edit belong to Menu (1), Zoom to Toolbar (2).
        items.Insert(10, 1, "File", Nothing, Nothing)
        items.Insert(11, 1, "Edit", Nothing, Nothing)
        items.Insert(20, 2, "Zoom", Nothing, Nothing)
        Dim translations As New UITranslationsTableAdapter()
        translations.Insert(1, 10, 1, "menu", "File", Nothing, Nothing)
        translations.Insert(2, 11, 1, "menu", "Edit", Nothing, Nothing)
        translations.Insert(3, 10, 2, "menu", "Fichier", Nothing, Nothing)
        translations.Insert(4, 20, 1, "toolbar", "Zoom", Nothing, Nothing)
        ' The first six values are the new ones, followed by the key 2 and the six originals. The
        ' update matches only while translation 2 still reads "Edit" with both trailing columns
        ' null, and afterwards it holds "Edit...".
        translations.Update(11, 1, "menu", "Edit...", Nothing, Nothing, 2, 11, 1, "menu", "Edit", Nothing, Nothing)
        ' Delete needs every original value as well as the key 3. Removing the "Fichier"
        ' translation leaves only items 10 'File' and 11 'Edit...' for J4.
        translations.Delete(3, 10, 2, "menu", "Fichier", Nothing, Nothing)
        ' Translation 4 belongs to item 20, which is in the Toolbar group, so this Menu query
        ' leaves it out.
        For Each t As swsuiDataSet.UITranslationsRow In translations.GetDataByGroup("Menu", 1)
            Console.WriteLine("J4 group Menu, culture 1: item {0} '{1}'", t.IDUIItem, t.UITranslation)
        Next

        Dim ds As New swsuiDataSet()
        ' Groups and items are loaded into the same dataset, so each item's UIGroupsRow finds its
        ' parent through the dataset's relation. With no parent row loaded it would be Nothing,
        ' and the line below would fail.
        groups.Fill(ds.UIGroups)
        items.Fill(ds.UIItems)
        For Each item As swsuiDataSet.UIItemsRow In ds.UIItems
            Console.WriteLine("J5 item {0} '{1}' in group '{2}'", item.IdUIItem, item.UIItem, item.UIGroupsRow.UIGroup)
        Next

        Dim pictures As New UIPicturesTableAdapter()
        ' The picture points at item 20 and sign language 5. Its four bytes make J6 print a length
        ' of 4.
        pictures.Insert(1, 20, "Zoom", 5, New Byte() {137, 80, 78, 71}, Nothing, Nothing)
        ' This sign language row exists only in the dataset and is never saved. Its id 5 gives the
        ' picture's sign language a parent row in memory.
        ds.UISignLanguages.AddUISignLanguagesRow(5, "American Sign Language", "ASL", "United States", "ase", "ASL", True, Nothing, Nothing)
        pictures.Fill(ds.UIPictures)
        For Each picture As swsuiDataSet.UIPicturesRow In ds.UIPictures
            ' UIItemsRow.UIGroupsRow follows two relations, from picture to item 20 and from item
            ' 20 to group 2, so the group printed is Toolbar.
            Console.WriteLine("J6 picture {0} of {1} bytes: item '{2}' in group '{3}', sign language {4}", picture.IdUIPictures, picture.UIPicture.Length, picture.UIItemsRow.UIItem, picture.UIItemsRow.UIGroupsRow.UIGroup, picture.UISignLanguagesRow.ISO6393)
        Next
    End Sub

    ' A few symbols of the example's own, looked up by id and by code; a classification
    ' row; the version.
    Sub RunSymbolCache()
        ' Codes 257 and 256 share base symbol 256 and group 101 (category 1 × 100 + group 1).
        ' Those rows are insert-or-ignore, so the first call, for 257, fixes them, and the second
        ' call adds only its own symbol row.
        AddSymbol(257, "01-01-001-01-02-01", 1, 1, 256, 1, 1, 2, 1, 6, 16, "Index")
        AddSymbol(256, "01-01-001-01-01-01", 1, 1, 256, 1, 1, 1, 1, 6, 16, "Index")
        AddSymbol(300, "02-02-001-01-01-01", 2, 2, 300, 1, 1, 1, 1, 4, -8, "Finger movement")
        Dim cache As New cacheTableAdapter()
        For Each s As ISWA2010DataSet.cacheRow In cache.GetDataByID("02-02-001-01-01-01")
            Console.WriteLine("J7 by id {0}: code {1} '{2}' category {3} group {4}, fills {5}, rotations {6}", s.sym_id, s.sym_code, s.bs_name, s.sg_cat_num, s.sg_grp_num, s.bs_fills, s.bs_rots)
        Next
        ' Code 257 was added with fill 2 and rotation 1, so those are printed alongside its base's
        ' 6 fills and 16 rotations.
        For Each s As ISWA2010DataSet.cacheRow In cache.GetDataByCode(257)
            Console.WriteLine("J7 by code {0}: id {1} '{2}' fill {3} rotation {4}, fills {5}, rotations {6}", s.sym_code, s.sym_id, s.bs_name, s.sym_fill, s.sym_rot, s.bs_fills, s.bs_rots)
        Next
        ' AddSymbol stores five bytes per symbol, so the byte count printed is 5. The symbol count
        ' covers the three symbols added above.
        Console.WriteLine("J7 base name of 300: '{0}', its PNG has {1} bytes; all symbols: {2}", cache.QueryBasenameByCode(300), cache.QueryPngByCode(300).Length, cache.GetDataByLoadAllSymbols().Count)
        Dim fingers As New actionfingerTableAdapter()
        fingers.Insert(1, "Flick", Nothing, 1)
        ' The new name, middle column and order come first, then the original id and values,
        ' Nothing included. All of them must match the row just inserted for the update to take.
        fingers.Update("Flick open", Nothing, 1, 1, "Flick", Nothing, 1)
        Console.WriteLine("J8 action finger: '{0}'", fingers.GetData()(0).ActionFingerName)
        ' Both imported adapter namespaces declare a version adapter, and Visual Basic ignores
        ' case in names, so the name is qualified here and again in RunDictionary.
        Dim version As New ISWA2010DataSetTableAdapters.versionTableAdapter()
        ' The first value is the key and the next two are major and minor, so J9 prints 1.0
        ' (ISWA2010).
        version.Insert(1, 1, 0, "ISWA2010", "SQLite")
        Dim v = version.GetData()(0)
        Console.WriteLine("J9 symbol database version {0}.{1} ({2})", v.Major, v.Minor, v.DatabaseName)
    End Sub

    ' A tree of three symbol ids from the symbol database; the category 1 symbol is dropped.
    Sub RunSWEditor()
        ' ISWA2010.dat is not made again, so this symbol joins the three RunSymbolCache added.
        ' Category 2 and group 9 give group code 209.
        AddSymbol(310, "02-09-001-01-01-01", 2, 9, 310, 1, 1, 1, 1, 6, 16, "Floor plane")
        Dim tree As New System.Windows.Forms.TreeView()
        ' Nodes.Add takes a key and a text. The keys are symbol ids present in the symbol
        ' database, and the index hand is nested under the finger movement node.
        Dim root = tree.Nodes.Add("02-02-001-01-01-01", "Finger movement")
        root.Nodes.Add("01-01-001-01-02-01", "Index")
        tree.Nodes.Add("02-09-001-01-01-01", "Floor plane")
        For Each r As DeglossResult In New DeglossChoosers().GetDeglossed(tree)
            Console.WriteLine("J21 {0} code {1} base {2}: arrow {3}, wall plane {4}/{5}, floor plane {6}/{7}, flip {8}, VP3/VP7 {9}", r.ID, r.Code, r.BS_Code, r.UseArrowChooser, r.ShowWallPlane, r.ShowWallPlaneImage, r.ShowFloorPlane, r.ShowFloorPlaneImage, r.ShowFlip, r.ShowVP3VP7)
        Next
    End Sub

    ' An entry with two glosses, a frame with its symbols and sequence, found again by
    ' one of its glosses; a sign list with a subtitle holding the entry; the version.
    Sub RunDictionary()
        Dim entry As Long
        Using conn As New System.Data.SQLite.SQLiteConnection("data source=test1.dat")
            conn.Open()
            ' The Dictionary table has no adapter, so the entry itself is written directly.
            Using cmd As New System.Data.SQLite.SQLiteCommand("INSERT INTO Dictionary (IDSignLanguage, Sorting) VALUES (@sl, @sorting); SELECT last_insert_rowid();", conn)
                cmd.Parameters.AddWithValue("@sl", 1)
                cmd.Parameters.AddWithValue("@sorting", "house")
                entry = CLng(cmd.ExecuteScalar())
            End Using
        End Using
        Dim glosses As New DictionaryGlossTableAdapter()
        ' Language 1 gets "house" with the glosses "house,home", which is the text the "%home%"
        ' search below finds. Language 2 gets "maison" with no glosses.
        glosses.InsertGetID(entry, 1, "house", "house,home")
        glosses.InsertQuery(entry, 2, "maison", Nothing)
        Dim frames As New FrameTableAdapter()
        ' DictionaryTests reads the second value as the frame index (0) and the fifth as MinWidth
        ' (100). InsertGetId returns the new frame's id as an Object.
        Dim frame As Long = CLng(frames.InsertGetId(entry, 0, 0, 0, 100, 120))
        Dim symbols As New SignSymbolsTableAdapter()
        symbols.InsertQuery(frame, 256, 40, 50, 1, 0, 0, 0, 1)
        symbols.InsertQuery(frame, 300, 60, 80, 2, 0, 0, 0, 1)
        Dim sequence As New SignSequenceTableAdapter()
        sequence.InsertQuery(frame, 256, 1)
        ' A statement cannot start with New, so Call runs the insert on an unnamed adapter.
        Call New PuddleTextTableAdapter().InsertQuery(entry, "house")

        ' The arguments are sign language 1, language 1 and a LIKE pattern, which DictionaryTests
        ' shows matching the glosses text. "house,home" matches, so one entry is printed, followed
        ' by its frame's two symbols.
        For Each sign As DictionaryDataSet.SignsbyGlossesUnilingualRow In New SignsbyGlossesUnilingualTableAdapter().GetData(1, 1, "%home%")
            Console.WriteLine("J15 found entry {0} by gloss 'home': {1} ({2})", sign.IDDictionary, sign.gloss1, sign.glosses1)
            For Each f As DictionaryDataSet.FrameRow In frames.GetDataByIDDictionary(sign.IDDictionary)
                For Each sym As DictionaryDataSet.SignSymbolsRow In symbols.GetDataByIDFrame(f.IDFrame)
                    Console.WriteLine("J12   frame {0} symbol {1} at {2},{3}", f.FrameIndex, sym.code, sym.x, sym.y)
                Next
            Next
        Next
        ' Sign language 1 with languages 1 and 2 pairs each entry's two glosses, here 'house' and
        ' 'maison'.
        For Each sign As DictionaryDataSet.SignsbyGlossesBilingualRow In New SignsbyGlossesBilingualTableAdapter().GetDataByAll(1, 1, 2)
            Console.WriteLine("J16 entry {0}: '{1}' / '{2}'", sign.IDDictionary, sign.gloss1, sign.gloss2)
        Next

        Dim lists As New SignListTableAdapter()
        lists.InsertSignList("Home")
        ' InsertSignList returns no id. On this freshly made file the first row read back is the
        ' list just added.
        Dim list As Long = lists.GetData()(0).IDSignList
        Dim subTitles As New SignListSubTitlesTableAdapter()
        subTitles.InsertNewSubTitle(list, "Buildings", 1, Date.Now)
        ' Rank 1 was given to the subtitle just above, so GetIdFromRank recovers its id.
        Dim subTitle As Long = CLng(subTitles.GetIdFromRank(list, 1))
        Dim signs As New SigninSignListSubTitlesTableAdapter()
        signs.InsertQuery(subTitle, entry, Guid.NewGuid(), Date.Now)
        ' The first row read is the only sign in the subtitle. Marking it new makes J19 print 1
        ' sign(s), 1 new.
        signs.SetNewSigninSubTitle(signs.GetDataBySubTitle(subTitle)(0).IDSigninSignListSubTitle)
        Console.WriteLine("J19 list '{0}', subtitle '{1}': {2} sign(s), {3} new", lists.GetSignListName(list), subTitles.GetSubTitleName(subTitle), signs.GetDataBySubTitle(subTitle).Count, signs.GetDataByIDSignListSubTitleNewOnly(subTitle).Count)
        Dim version As New DictionaryDataSetTableAdapters.VersionTableAdapter()
        ' Key 1, major 2, minor 0, so J20 prints 2.0.
        version.Insert(1, 2, 0, "Dictionary", "SQLite")
        Console.WriteLine("J20 dictionary database version {0}.{1}", version.GetData()(0).Major, version.GetData()(0).Minor)
    End Sub

End Module
