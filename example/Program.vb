' The example: plays the part of the editor that loads these assemblies. It makes each database
' from its shipped schema in the folder named on the command line, runs each job once on small
' data of its own and prints what came back.
Imports SignWriterStudio.Settings.SettingsDataSetTableAdapters
Imports SignWriterStudio.UI
Imports SignWriterStudio.UI.swsuiDataSetTableAdapters

Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 1 Then
            Console.WriteLine("usage: mono Example.exe FOLDER")
            Return 2
        End If
        Directory.CreateDirectory(args(0))
        Directory.SetCurrentDirectory(args(0))
        MakeDatabase("Settings.dat", "Settings.sql")
        RunSettings()
        MakeDatabase("swsui.dat", "swsui.sql")
        RunUI()
        Return 0
    End Function

    ' Makes a database file in the working folder from a schema that ships beside this program.
    Sub MakeDatabase(ByVal file As String, ByVal schema As String)
        If System.IO.File.Exists(file) Then System.IO.File.Delete(file)
        Using conn As New System.Data.SQLite.SQLiteConnection("data source=" & file)
            conn.Open()
            Using cmd As New System.Data.SQLite.SQLiteCommand(System.IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, schema)), conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' J1 to J3: a setting saved and read back, a favourite with two symbols.
    Sub RunSettings()
        Dim settings As New SettingsTableAdapter()
        settings.Insert(1, "Language=ASL")
        settings.Update("Language=LSF", 1, "Language=ASL")
        For Each row As SettingsDataSet.SettingsRow In settings.GetData()
            Console.WriteLine("J1 setting {0}: {1}", row.IDSettings, row.Settings)
        Next

        Dim favorites As New FavoritesTableAdapter()
        favorites.InsertNew("Hands", 10, 20, 30, 40)
        Dim favId As Long = CLng(favorites.GetId("Hands"))
        Console.WriteLine("J2 favourite {0} found as '{1}' with id {2}", "Hands", favorites.FindName("Hands"), favId)
        Dim favSymbols As New FavSymbolsTableAdapter()
        favSymbols.InsertNew(CInt(favId), 256, 10, 20, 1, 0, 0, 0, 1D)
        favSymbols.InsertNew(CInt(favId), 512, 30, 40, 2, 1, 0, 0, 1.5D)
        For Each fav As SettingsDataSet.FavoritesRow In favorites.GetData()
            Console.WriteLine("J2 favourite {0} '{1}' at {2},{3} size {4}x{5}", fav.IDFavorites, fav.FavoriteName, fav.Left, fav.Bottom, fav.Width, fav.Height)
            For Each sym As SettingsDataSet.FavSymbolsRow In favSymbols.GetDataByFavId(CInt(fav.IDFavorites))
                Console.WriteLine("J3   symbol {0} at {1},{2} z {3} size {4}", sym.sym_code, sym.x, sym.y, sym.z, sym.size)
            Next
        Next
    End Sub

    ' J4 to J6: two groups with their items, translations in two cultures, a picture.
    Sub RunUI()
        Dim groups As New UIGroupsTableAdapter()
        groups.Insert(1, "Menu", Guid.NewGuid().ToString("B"), Date.Now)
        groups.Insert(2, "Toolbar", Nothing, Nothing)
        Dim items As New UIItemsTableAdapter()
        items.Insert(10, 1, "File", Nothing, Nothing)
        items.Insert(11, 1, "Edit", Nothing, Nothing)
        items.Insert(20, 2, "Zoom", Nothing, Nothing)
        Dim translations As New UITranslationsTableAdapter()
        translations.Insert(1, 10, 1, "menu", "File", Nothing, Nothing)
        translations.Insert(2, 11, 1, "menu", "Edit", Nothing, Nothing)
        translations.Insert(3, 10, 2, "menu", "Fichier", Nothing, Nothing)
        translations.Insert(4, 20, 1, "toolbar", "Zoom", Nothing, Nothing)
        translations.Update(11, 1, "menu", "Edit...", Nothing, Nothing, 2, 11, 1, "menu", "Edit", Nothing, Nothing)
        translations.Delete(3, 10, 2, "menu", "Fichier", Nothing, Nothing)
        For Each t As swsuiDataSet.UITranslationsRow In translations.GetDataByGroup("Menu", 1)
            Console.WriteLine("J4 group Menu, culture 1: item {0} '{1}'", t.IDUIItem, t.UITranslation)
        Next

        Dim ds As New swsuiDataSet()
        groups.Fill(ds.UIGroups)
        items.Fill(ds.UIItems)
        For Each item As swsuiDataSet.UIItemsRow In ds.UIItems
            Console.WriteLine("J5 item {0} '{1}' in group '{2}'", item.IdUIItem, item.UIItem, item.UIGroupsRow.UIGroup)
        Next

        Dim pictures As New UIPicturesTableAdapter()
        pictures.Insert(1, 20, "Zoom", 5, New Byte() {137, 80, 78, 71}, Nothing, Nothing)
        ds.UISignLanguages.AddUISignLanguagesRow(5, "American Sign Language", "ASL", "United States", "ase", "ASL", True, Nothing, Nothing)
        pictures.Fill(ds.UIPictures)
        For Each picture As swsuiDataSet.UIPicturesRow In ds.UIPictures
            Console.WriteLine("J6 picture {0} of {1} bytes: item '{2}' in group '{3}', sign language {4}", picture.IdUIPictures, picture.UIPicture.Length, picture.UIItemsRow.UIItem, picture.UIItemsRow.UIGroupsRow.UIGroup, picture.UISignLanguagesRow.ISO6393)
        Next
    End Sub

End Module
