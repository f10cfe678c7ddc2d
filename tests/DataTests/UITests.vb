Imports SignWriterStudio.UI
Imports SignWriterStudio.UI.swsuiDataSetTableAdapters

''' <summary>
''' Every test runs against a freshly built database with the two groups and two items seeded here,
''' so no test sees rows left behind by another.
''' </summary>
<TestFixture>
Public Class UITests

    <SetUp>
    Public Sub MakeDatabase()
        ' UseFresh also switches the working folder, which is where the adapters' connection
        ' strings look for swsui.dat, so it has to run before any adapter reaches the database.
        TestDatabase.UseFresh("swsui.dat", "swsui.sql")
        Dim groups As New UIGroupsTableAdapter()
        groups.Insert(1, "Menu", Nothing, Nothing)
        groups.Insert(2, "Toolbar", Nothing, Nothing)
        ' Item 10 sits under group 1 (Menu) and item 20 under group 2 (Toolbar); the tests below
        ' reach these groups through the items.
        Dim items As New UIItemsTableAdapter()
        items.Insert(10, 1, "File", Nothing, Nothing)
        items.Insert(20, 2, "Zoom", Nothing, Nothing)
    End Sub

    <Test>
    Public Sub TranslationsAreListedByGroupAddedEditedAndDeleted()
        Dim adapter As New UITranslationsTableAdapter()
        ' Rows 1 and 2 translate item 10 and row 3 translates item 20, while the third value is 1
        ' for rows 1 and 3 and 2 for row 2.
        adapter.Insert(1, 10, 1, "menu", "File", Nothing, New Date(2020, 1, 2))
        adapter.Insert(2, 10, 2, "menu", "Fichier", Nothing, Nothing)
        adapter.Insert(3, 20, 1, "toolbar", "Zoom", Nothing, Nothing)
        ' Update takes the new values followed by the stored ones, so the original date is passed
        ' again for row 1 to be matched and counted.
        Assert.AreEqual(1, adapter.Update(10, 1, "menu", "File...", Nothing, Nothing, 1, 10, 1, "menu", "File", Nothing, New Date(2020, 1, 2)))
        Assert.AreEqual(1, adapter.Delete(3, 20, 1, "toolbar", "Zoom", Nothing, Nothing))
        Assert.AreEqual(2, adapter.GetData().Count)
        ' GetDataByGroup("Menu", 1) returns only row 1, so row 2, also under Menu but with 2 as
        ' its third value, is left out.
        Dim menu = adapter.GetDataByGroup("Menu", 1)
        Assert.AreEqual({"File..."}, menu.Select(Function(r) r.UITranslation).ToArray())
        ' Toolbar's only translation, row 3, was deleted above.
        Assert.AreEqual(0, adapter.GetDataByGroup("Toolbar", 1).Count)
    End Sub

    <Test>
    Public Sub GroupsAndItemsAreEditedAndAnItemFindsItsGroup()
        Dim groups As New UIGroupsTableAdapter()
        Dim items As New UIItemsTableAdapter()
        Dim ds As New swsuiDataSet()
        ' Both tables are filled into one dataset so that UIGroupsRow and GetUIItemsRows can
        ' follow the relation between them.
        groups.Fill(ds.UIGroups)
        items.Fill(ds.UIItems)
        Assert.AreEqual("Toolbar", ds.UIItems.FindByIdUIItem(20).UIGroupsRow.UIGroup)
        Assert.AreEqual({"File"}, ds.UIGroups.FindByIdUIGroup(1).GetUIItemsRows().Select(Function(r) r.UIItem).ToArray())
        ds.UIGroups.FindByIdUIGroup(2).UIGroup = "Tools"
        ds.UIItems.AddUIItemsRow(30, ds.UIGroups.FindByIdUIGroup(2), "Pan", Nothing, Nothing)
        ds.UIItems.FindByIdUIItem(10).Delete()
        ' Groups are saved before items, so the renamed group 2 is stored when new item 30 and the
        ' removal of item 10 are written.
        groups.Update(ds)
        items.Update(ds)
        Assert.AreEqual({"Menu", "Tools"}, groups.GetData().Select(Function(r) r.UIGroup).ToArray())
        Assert.AreEqual({20L, 30L}, items.GetData().Where(Function(r) r.IDUIGroup = 2).Select(Function(r) r.IdUIItem).ToArray())
        Assert.AreEqual(1, groups.Delete(1, "Menu", Nothing, Nothing))
        Assert.AreEqual(1, groups.GetData().Count)
    End Sub

    <Test>
    Public Sub PicturesAreEditedAndReachTheirItemAndSignLanguage()
        Dim adapter As New UIPicturesTableAdapter()
        ' Sign language 5 is added only to the dataset below, yet both rows can still be inserted
        ' in the database with it.
        adapter.Insert(1, 10, "File", 5, New Byte() {1, 2, 3}, Nothing, Nothing)
        adapter.Insert(2, 20, "Zoom", 5, Nothing, Nothing, Nothing)
        Assert.AreEqual(1, adapter.Update(10, "File", 5, New Byte() {9}, Nothing, Nothing, 1, 10, "File", 5, New Byte() {1, 2, 3}, Nothing, Nothing))
        Assert.AreEqual(1, adapter.Delete(2, 20, "Zoom", 5, Nothing, Nothing, Nothing))
        Dim ds As New swsuiDataSet()
        ds.UISignLanguages.AddUISignLanguagesRow(5, "American Sign Language", "ASL", "US", "ase", "ASL", True, Nothing, Nothing)
        Call New UIItemsTableAdapter().Fill(ds.UIItems)
        adapter.Fill(ds.UIPictures)
        ' Single succeeds because picture 2 was deleted above.
        Dim picture = ds.UIPictures.Single()
        Assert.AreEqual(New Byte() {9}, picture.UIPicture)
        Assert.AreEqual("File", picture.UIItemsRow.UIItem)
        Assert.AreEqual("ase", picture.UISignLanguagesRow.ISO6393)
        Assert.AreEqual(1, ds.UISignLanguages(0).GetUIPicturesRows().Length)
    End Sub

    <Test>
    Public Sub ACultureNameLongerThan255CharactersIsRefused()
        Dim cultures As New swsuiDataSet.UICulturesDataTable()
        ' A 255-character name is accepted, and the 256-character assignment below raises
        ' ArgumentException.
        Dim row = cultures.AddUICulturesRow(1, New String("x"c, 255), "en", 9, "English", True, False, Nothing, Nothing)
        Assert.Throws(Of ArgumentException)(Sub() row.CultureName = New String("x"c, 256))
    End Sub

End Class
