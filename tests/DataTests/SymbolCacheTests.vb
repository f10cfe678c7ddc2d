Imports SignWriterStudio.SymbolCache
Imports SignWriterStudio.SymbolCache.ISWA2010DataSetTableAdapters

<TestFixture>
Public Class SymbolCacheTests

    <SetUp>
    Public Sub MakeDatabase()
        ' Runs before every test; the AddSymbol calls below write into the ISWA2010.dat this
        ' makes.
        TestDatabase.UseFresh("ISWA2010.dat", "ISWA2010.sql")
        ' Two base symbols: an index hand (category 1) with a variant, and a movement (category 2).
        SymbolData.AddSymbol(1, "01-01-001-01-01-01", 1, 1, 10, 1, 1, 1, 1, 6, 16, "Index")
        ' Symbol 2 shares base 10 and group 101 with symbol 1, so those rows keep symbol 1's
        ' values. Symbol 5 has base 20 and group 202.
        SymbolData.AddSymbol(2, "01-01-001-01-02-03", 1, 1, 10, 1, 1, 2, 3, 6, 16, "Index")
        SymbolData.AddSymbol(5, "02-02-003-01-01-01", 2, 2, 20, 3, 1, 1, 1, 4, -8, "Movement")
    End Sub

    <Test>
    Public Sub SymbolsAreLookedUpEveryWay()
        Dim cache As New cacheTableAdapter()
        Dim byCode = cache.GetDataByCode(2).Single()
        Assert.AreEqual({"01-01-001-01-02-03", "Index"}, {byCode.sym_id, byCode.bs_name})
        ' The expected values are those passed for code 2: category 1, group 1, base number 1,
        ' variation 1, fill 2, rotation 3, 6 fills, 16 rotations and base 10.
        Assert.AreEqual({1, 1, 1, 1, 2, 3, 6, 16, 10}, {byCode.sg_cat_num, byCode.sg_grp_num, byCode.bs_bas_num, byCode.bs_var_num, byCode.sym_fill, byCode.sym_rot, byCode.bs_fills, byCode.bs_rots, byCode.sym_bs_code})
        Assert.AreEqual(5, cache.GetDataByID("02-02-003-01-01-01").Single().sym_code)
        ' Base 10 with fill 1 and rotation 1 matches code 1; code 2 has fill 2 and rotation 3.
        Assert.AreEqual({1}, Codes(cache.GetDataByBaseGroupFillRotation(10, 1, 1)))
        ' One code comes back per base symbol: 1 for base 10 and 5 for base 20. The variant 2 is
        ' left out, and the hands query keeps only the category 1 base.
        Assert.AreEqual({1, 5}, Codes(cache.GetDataBaseSymbols()))
        Assert.AreEqual({1}, Codes(cache.GetDataBaseHands()))
        Assert.AreEqual({1, 2}, Codes(cache.GetDataFavs()))
        Assert.AreEqual({1, 2, 5}, Codes(cache.GetDataByLoadAllSymbols()))
        ' The arguments are category 2, group 2, base number 3 and variation 1, the values given
        ' for code 5.
        Assert.AreEqual({5}, Codes(cache.GetDataByCodeFull(2, 2, 3, 1)))
        Assert.AreEqual({1, 5}, Codes(cache.GetData()))
        Assert.AreEqual("Movement", cache.QueryBasenameByCode(5))
        ' The last byte is code Mod 256, as written by AddSymbol.
        Assert.AreEqual(New Byte() {137, 80, 78, 71, 5}, cache.QueryPngByCode(5))
        Dim table As New ISWA2010DataSet.cacheDataTable()
        cache.FillByCode(table, 5)
        ' The rotation count is stored as given, including the negative value.
        Assert.AreEqual(-8, table.FindBysym_code(5).bs_rots)
    End Sub

    <Test>
    Public Sub ACodeThatIsNotThereFindsNothing()
        Dim cache As New cacheTableAdapter()
        ' Missing codes give empty tables, and the scalar queries give Nothing.
        Assert.AreEqual(0, cache.GetDataByCode(99).Count)
        Assert.AreEqual(0, cache.GetDataByID("09-09-009-09-09-09").Count)
        Assert.IsNull(cache.QueryBasenameByCode(99))
        Assert.IsNull(cache.QueryPngByCode(99))
    End Sub

    <Test>
    Public Sub TheBaseNameIsMatchedWithLikeOnItsFirstFillAndRotation()
        Dim cache As New cacheTableAdapter()
        ' LIKE matches "ind%" against "Index" regardless of case, yet only code 1 comes back,
        ' because code 2 is not the first fill and rotation of its base.
        Assert.AreEqual({1}, Codes(cache.GetDataByBasename("ind%")))
        Assert.AreEqual({5}, Codes(cache.GetDataByBasename("%ment")))
        ' Without a wildcard, the name must match whole.
        Assert.AreEqual(0, cache.GetDataByBasename("Index finger").Count)
    End Sub

    <Test>
    Public Sub ClassificationTablesAreReadAddedEditedAndDeleted()
        Call New categoryTableAdapter().Insert(7, "Punctuation", 3)
        Call New groupTableAdapter().Insert(1, 1, "100", "01-01", 2, "0000CC", "S100", 256)
        Call New groupTableAdapter().Insert(2, 1, "10e", "01-02", 1, "0000CC", "S10e", 270)
        Call New symbolgroupTableAdapter().Insert(300, 3, 1, 3, 1, 4, "CC0000", "D", "Dynamics")
        Call New basesymbol1TableAdapter().Insert(1, 1, "Index", 256, "S100", "2", "1-6", "1-16", 4)
        Call New basesymbol1TableAdapter().Insert(2, 1, "Thumb", 270, "S10e", "1", "1-6", "1-16", 5)
        For i As Integer = 1 To 2
            Call New rootshapeTableAdapter().Insert(i, "Rootshape " & i, Nothing)
            Call New rootshapegroupTableAdapter().Insert(i, "Rootshape group " & i, Nothing)
            Call New rootshapequickTableAdapter().Insert(i, "Quick " & i, Nothing)
            ' The last value is 3 - i, so row 1 gets order 2 and row 2 gets order 1.
            Call New actionfingerTableAdapter().Insert(i, "Action " & i, Nothing, 3 - i)
            Call New multiplefingerTableAdapter().Insert(i, "Multiple " & i, Nothing, 3 - i)
            Call New thumbpositionTableAdapter().Insert(i, "Thumb " & i, Nothing, 3 - i)
        Next
        ' The finger tables come back in their Order.
        Assert.AreEqual({2, 1}, New actionfingerTableAdapter().GetData().Select(Function(r) r.IDActionFinger).ToArray())
        ' Each adapter reads its rows; the first is renamed, the last deleted, and both saved.
        Dim adapters As Object() = {New categoryTableAdapter(), New groupTableAdapter(), New symbolgroupTableAdapter(), New basesymbol1TableAdapter(), New rootshapeTableAdapter(), New rootshapegroupTableAdapter(), New rootshapequickTableAdapter(), New actionfingerTableAdapter(), New multiplefingerTableAdapter(), New thumbpositionTableAdapter()}
        Dim names As String() = {"CategoryName", "Hex", "sg_name", "BaseName", "RootshapeName", "RootshapeGroupName", "RootshapeQuickName", "ActionFingerName", "MultipleFingerName", "ThumbPositionName"}
        For i As Integer = 0 To adapters.Length - 1
            Dim table As DataTable = adapters(i).GetData()
            Dim count As Integer = table.Rows.Count
            table.Rows(0)(names(i)) = "renamed"
            ' A table with only one row keeps it, which is why the expected count is never below
            ' 1.
            If count > 1 Then table.Rows(count - 1).Delete()
            adapters(i).Update(table)
            table = adapters(i).GetData()
            ' The counts include rows written by AddSymbol in SetUp, such as categories 1 and 2.
            Assert.AreEqual(Math.Max(count - 1, 1), table.Rows.Count, names(i))
            Assert.AreEqual("renamed", table.Rows(0)(names(i)), names(i))
        Next
        ' This update expects the loop to have renamed category 1, which AddSymbol wrote without
        ' its third column. The original values to match are therefore "renamed" and Nothing.
        Assert.AreEqual(1, New categoryTableAdapter().Update("Signs", 3, 1, "renamed", Nothing))
        Assert.AreEqual(1, New rootshapeTableAdapter().Delete(1, "renamed", Nothing))
    End Sub

    <Test>
    Public Sub ADeleteWhoseOriginalValuesNoLongerMatchChangesNothing()
        Dim categories As New categoryTableAdapter()
        categories.Insert(7, "Punctuation", 3)
        ' A delete matches only when every original value still agrees. Differing in the third
        ' value or in the name changes nothing.
        Assert.AreEqual(0, categories.Delete(7, "Punctuation", 4))
        Assert.AreEqual(0, categories.Delete(7, "Signs", 3))
        Assert.IsNotNull(categories.GetData().FindByIDCategory(7))
        Assert.AreEqual(1, categories.Delete(7, "Punctuation", 3))
    End Sub

    <Test>
    Public Sub TheVersionIsReadAndSaved()
        Dim version As New versionTableAdapter()
        version.Insert(1, 2, 3, "ISWA2010", "SQLite")
        ' The new values come first, then the original key and values.
        Assert.AreEqual(1, version.Update(2, 4, "ISWA2010", "SQLite", 1, 2, 3, "ISWA2010", "SQLite"))
        Dim row = version.GetData().Single()
        Assert.AreEqual({2, 4}, {row.Major, row.Minor})
        Assert.AreEqual("ISWA2010", row.DatabaseName)
    End Sub

    Private Shared Function Codes(ByVal table As ISWA2010DataSet.cacheDataTable) As Integer()
        ' Sorting the codes makes each assertion independent of the order a query returns.
        Return table.Select(Function(r) r.sym_code).OrderBy(Function(c) c).ToArray()
    End Function

End Class
