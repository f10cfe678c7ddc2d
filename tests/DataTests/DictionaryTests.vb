Imports SignWriterStudio.Database.Dictionary
Imports SignWriterStudio.Database.Dictionary.DictionaryDataSetTableAdapters

<TestFixture>
Public Class DictionaryTests

    ''' <summary>
    ''' These are the language ids passed wherever an adapter takes the gloss language. Nothing in
    ''' these tests adds a language row for them.
    ''' </summary>
    Private Const English As Long = 1
    Private Const French As Long = 2

    <SetUp>
    Public Sub MakeDatabase()
        ' Runs before every test. The counts asserted below assume the file holds only what the
        ' current test adds.
        TestDatabase.UseFresh("test1.dat", "Dictionary.sql")
    End Sub

    ' The Dictionary table has no adapter: entries are written directly, through parameters.
    Private Shared Function AddEntry(ByVal signLanguage As Long, ByVal sorting As String) As Long
        Using conn As New System.Data.SQLite.SQLiteConnection("data source=test1.dat")
            conn.Open()
            Using cmd As New System.Data.SQLite.SQLiteCommand("INSERT INTO Dictionary (IDSignLanguage, Sorting, GUID) VALUES (@sl, @sorting, @guid); SELECT last_insert_rowid();", conn)
                cmd.Parameters.AddWithValue("@sl", signLanguage)
                cmd.Parameters.AddWithValue("@sorting", sorting)
                cmd.Parameters.AddWithValue("@guid", Guid.NewGuid())
                Return CLng(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    <Test>
    Public Sub GlossesAreAddedFoundUpdatedAndDeleted()
        Dim glosses As New DictionaryGlossTableAdapter()
        Dim entry As Long = AddEntry(1, "a")
        ' InsertGetID returns the new gloss id, which the language lookup below must give back.
        Dim id As Long = CLng(glosses.InsertGetID(entry, English, "house", "house,home"))
        glosses.InsertQuery(entry, French, "maison", Nothing)
        Assert.AreEqual(2, glosses.GetDataByDictionaryEntry(entry).Count)
        Assert.AreEqual(id, glosses.GetDataByIDDictionayandLanguage(entry, English).Single().IDDictionaryGloss)
        ' Returns the number of rows changed, which is one; after it the French gloss reads
        ' "demeure".
        Assert.AreEqual(1, glosses.UpdateQuery(entry, French, "demeure", "maison"))
        Assert.AreEqual("demeure", glosses.GetDataByIDDictionayandLanguage(entry, French).Single().gloss)
        Assert.AreEqual(1L, CLng(glosses.CheckifExists(entry, English)))
        ' DeletebyID takes the dictionary entry, not a gloss id, so both glosses go and it returns
        ' 2.
        Assert.AreEqual(2, glosses.DeletebyID(entry))
        Assert.AreEqual(0, glosses.GetDataByDictionaryEntry(entry).Count)
    End Sub

    <Test>
    Public Sub CheckifExistsCountsNoGlossForAMissingLanguage()
        Dim glosses As New DictionaryGlossTableAdapter()
        Dim entry As Long = AddEntry(1, "a")
        glosses.InsertQuery(entry, English, "house", Nothing)
        ' CheckifExists counts rows, so a missing language and a missing entry (entry + 1) both
        ' give 0 rather than Nothing.
        Assert.AreEqual(0L, CLng(glosses.CheckifExists(entry, French)))
        Assert.AreEqual(0L, CLng(glosses.CheckifExists(entry + 1, English)))
    End Sub

    <Test>
    Public Sub FramesAreAddedWithTheirIdFoundAndDeletedByEntry()
        Dim frames As New FrameTableAdapter()
        Dim entry As Long = AddEntry(1, "a")
        ' Only InsertGetId returns the frame id; InsertQuery adds frame index 1 without returning
        ' one.
        Dim first As Long = CLng(frames.InsertGetId(entry, 0, 10, 20, 200, 300))
        frames.InsertQuery(entry, 1, 0, 0, 100, 100)
        Assert.AreEqual(first, CLng(frames.GetFrameID(entry, 0)))
        ' GetFrameID yields Nothing for an index the entry lacks.
        Assert.IsNull(frames.GetFrameID(entry, 5))
        Dim table = frames.GetDataByIDDictionary(entry)
        ' The frame with index 1 is expected first even though index 0 was inserted first, so this
        ' assertion pins the order the query returns.
        Assert.AreEqual({1, 0}, table.Select(Function(f) f.FrameIndex).ToArray())
        ' FindByIDFrame works because IDFrame is the table's key. The expected 200 is the fifth
        ' argument passed to InsertGetId above.
        Assert.AreEqual(200, table.FindByIDFrame(first).MinWidth)
        Assert.AreEqual(2, frames.DeletebyIDDictionary(entry))
        Assert.AreEqual(0, frames.GetDataByIDDictionary(entry).Count)
    End Sub

    <Test>
    Public Sub AFramesSymbolsAreAddedFoundAndDeletedByFrame()
        Dim symbols As New SignSymbolsTableAdapter()
        ' Frames 7 and 8 are used without any frame or entry rows behind them.
        symbols.InsertQuery(7, 256, 10, 20, 1, 0, 0, 0, 1)
        symbols.InsertQuery(7, 512, 30, 40, 2, 1, 0, 0, 1)
        symbols.InsertQuery(8, 768, 0, 0, 1, 0, 0, 0, 1.5)
        Dim table = symbols.GetDataByIDFrame(7)
        Assert.AreEqual({256, 512}, table.Select(Function(s) s.code).ToArray())
        ' GetID takes the code last, so (7, 30, 40, 2, 1, 0, 0, 1, 512) matches the row inserted
        ' as (7, 512, 30, 40, 2, 1, 0, 0, 1).
        Dim id = symbols.GetID(7, 30, 40, 2, 1, 0, 0, 1, 512)
        Assert.AreEqual(table.Single(Function(s) s.code = 512).IDSignSymbols, CLng(id))
        ' The size 1.5 must match as well for frame 8's symbol to be found.
        Assert.AreEqual(symbols.GetDataByIDFrame(8).Single().IDSignSymbols, CLng(symbols.GetID(8, 0, 0, 1, 0, 0, 0, 1.5, 768)))
        Assert.AreEqual(2, symbols.DeletebyIDFrame(7))
        ' After frame 7's two rows are deleted, only frame 8's symbol remains.
        Assert.AreEqual(1, symbols.GetData().Count)
    End Sub

    <Test>
    Public Sub AFramesSequenceIsAddedFoundAndDeletedByFrame()
        Dim sequence As New SignSequenceTableAdapter()
        sequence.InsertQuery(7, 256, 1)
        sequence.InsertQuery(7, 512, 2)
        ' Sorting by rank here keeps the assertion independent of the query's own order.
        Assert.AreEqual({256, 512}, sequence.GetDataByIDFrame(7).OrderBy(Function(s) s.rank).Select(Function(s) s.code).ToArray())
        Assert.IsNotNull(sequence.GetID(7, 512, 2))
        Assert.AreEqual(2, sequence.DeletebyFrame(7))
        Assert.AreEqual(0, sequence.GetDataByIDFrame(7).Count)
    End Sub

    <Test>
    Public Sub ASequenceSavedInsideARolledBackTransactionLeavesNothing()
        Dim sequence As New SignSequenceTableAdapter()
        ' The connection is opened from the adapter's own connection string. AssignConnection then
        ' makes the adapter's commands run on it inside the transaction.
        Using conn As New System.Data.SQLite.SQLiteConnection(sequence.PublicConnection.ConnectionString)
            conn.Open()
            Dim trans = conn.BeginTransaction()
            sequence.AssignConnection(conn, trans)
            Dim table As New DictionaryDataSet.SignSequenceDataTable()
            ' Nothing in the first column leaves this row outside frame 7, so the count below sees
            ' only the InsertQuery row.
            table.AddSignSequenceRow(Nothing, 256, 1)
            sequence.Update(table)
            sequence.InsertQuery(7, 512, 2)
            Assert.AreEqual(1, sequence.GetDataByIDFrame(7).Count)
            trans.Rollback()
        End Using
        ' A new adapter, not bound to the rolled-back transaction, finds neither the row saved by
        ' Update nor the one added by InsertQuery.
        Assert.AreEqual(0, New SignSequenceTableAdapter().GetData().Count)
    End Sub

    <Test>
    Public Sub PuddleTextIsAddedFoundAndDeletedByEntry()
        Dim puddle As New PuddleTextTableAdapter()
        ' Entries 3 and 4 are used without Dictionary rows, and the text is stored and read back
        ' unchanged.
        puddle.InsertQuery(3, "M518x529S14c20481x471")
        puddle.InsertQuery(4, "other")
        Assert.AreEqual("M518x529S14c20481x471", puddle.GetDataByIDDictionary(3).Single().EntryText)
        Assert.AreEqual(1, puddle.DeletebyIDDictionary(3))
        Assert.AreEqual(1, puddle.GetData().Count)
    End Sub

    <Test>
    Public Sub SignsAreSearchedByGlossInOneLanguage()
        Dim glosses As New DictionaryGlossTableAdapter()
        ' Car ('a', "car") sorts before house ('b', "house") although it is added after it. The
        ' third entry belongs to sign language 2.
        Dim house As Long = AddEntry(1, "b")
        Dim car As Long = AddEntry(1, "a")
        Dim other As Long = AddEntry(2, "c")
        glosses.InsertQuery(house, English, "house", "home")
        glosses.InsertQuery(car, English, "car", "automobile")
        glosses.InsertQuery(other, English, "house", Nothing)
        Dim signs As New SignsbyGlossesUnilingualTableAdapter()
        ' "%hom%" matches only house's glosses "home". The other "house" gloss is left out because
        ' its entry is in sign language 2.
        Assert.AreEqual({house}, signs.GetData(1, English, "%hom%").Select(Function(s) s.IDDictionary).ToArray())
        Assert.AreEqual({car, house}, signs.GetDataByAll(1, English).Select(Function(s) s.IDDictionary).ToArray())
        ' The last argument limits the result to one row, the first in the same order GetDataByAll
        ' returns.
        Assert.AreEqual({car}, signs.GetDataByTop(1, English, 1).Select(Function(s) s.IDDictionary).ToArray())
        ' Count gives 2, since sign language 2's entry is not counted.
        Assert.AreEqual(2L, CLng(signs.Count(1, English)))
        Assert.AreEqual("automobile", signs.GetDataByAll(1, English)(0).glosses1)
    End Sub

    <Test>
    Public Sub ASearchThatMatchesNothingFindsNoSign()
        Dim entry As Long = AddEntry(1, "a")
        Call New DictionaryGlossTableAdapter().InsertQuery(entry, English, "house", Nothing)
        ' "tree" has no wildcard and matches no gloss, so both searches return empty tables rather
        ' than failing.
        Assert.AreEqual(0, New SignsbyGlossesUnilingualTableAdapter().GetData(1, English, "tree").Count)
        Assert.AreEqual(0, New SignsbyGlossesBilingualTableAdapter().GetData(1, English, French, "tree").Count)
    End Sub

    <Test>
    Public Sub SignsAreListedWithGlossesInTwoLanguages()
        Dim glosses As New DictionaryGlossTableAdapter()
        Dim house As Long = AddEntry(1, "b")
        Dim car As Long = AddEntry(1, "a")
        glosses.InsertQuery(house, English, "house", Nothing)
        glosses.InsertQuery(house, French, "maison", Nothing)
        glosses.InsertQuery(car, English, "car", Nothing)
        Dim signs As New SignsbyGlossesBilingualTableAdapter()
        ' "mais%" is matched against the French gloss, and the row found still carries both
        ' glosses.
        Dim found = signs.GetData(1, English, French, "mais%").Single()
        Assert.AreEqual({"house", "maison"}, {found.gloss1, found.gloss2})
        Assert.AreEqual({car, house}, signs.GetDataByAll(1, English, French).Select(Function(s) s.IDDictionary).ToArray())
        ' Car has no French gloss, yet it is still listed, with gloss2 as an empty string rather
        ' than null.
        Assert.AreEqual("", signs.GetDataByID(1, car, English, French).Single().gloss2)
        Assert.AreEqual(1, signs.GetDataByTop(1, English, French, 1).Count)
        Assert.AreEqual(2L, CLng(signs.Count(1, English, French)))
        ' SignsBilingual takes one entry id and returns that entry's two glosses.
        Dim one = New SignsBilingualTableAdapter().GetData(1, house, English, French).Single()
        Assert.AreEqual({"house", "maison"}, {one.gloss1, one.gloss2})
        Dim bilingual As New SignsBilingualTableAdapter()
        ' The same read runs through a connection and transaction assigned to the adapter. It only
        ' reads, so the rollback changes nothing.
        Using conn As New System.Data.SQLite.SQLiteConnection(bilingual.PublicConnection.ConnectionString)
            conn.Open()
            Dim trans = conn.BeginTransaction()
            bilingual.AssignConnection(conn, trans)
            Assert.AreEqual("maison", bilingual.GetData(1, house, English, French).Single().gloss2)
            trans.Rollback()
        End Using
    End Sub

    <Test>
    Public Sub SignListsAreAddedRenamedAndDeleted()
        Dim lists As New SignListTableAdapter()
        ' InsertSignList takes only a name, so the id is found afterwards by name.
        lists.InsertSignList("Animals")
        lists.InsertSignList("Food")
        Dim id As Long = lists.GetData().Single(Function(l) l.SignListName = "Food").IDSignList
        ' The new name comes first, then the id, and one row changes.
        Assert.AreEqual(1, lists.UpdateQuery("Meals", id))
        Assert.AreEqual("Meals", lists.GetSignListName(id))
        Assert.AreEqual("Meals", lists.GetDataByID(id).Single().SignListName)
        Assert.AreEqual(1, lists.DeleteSignList(id))
        Assert.AreEqual({"Animals"}, lists.GetData().Select(Function(l) l.SignListName).ToArray())
    End Sub

    <Test>
    Public Sub SubTitlesAreKeptInRankOrder()
        Dim subTitles As New SignListSubTitlesTableAdapter()
        ' Rank 2 is inserted before rank 1, and list 2 holds a third subtitle, so both the rank
        ' order and the list filter are tested.
        subTitles.InsertNewSubTitle(1, "Second", 2, Date.Now)
        subTitles.InsertNewSubTitle(1, "First", 1, Date.Now)
        subTitles.InsertNewSubTitle(2, "Other list", 5, Date.Now)
        Assert.AreEqual({"First", "Second"}, subTitles.GetDataByRank(1).Select(Function(s) s.SubTitleName).ToArray())
        ' List 2's rank 5 is not counted, so the maximum for list 1 is 2.
        Assert.AreEqual(2L, CLng(subTitles.MaxSubTitleRank(1)))
        Dim second As Long = CLng(subTitles.GetIdFromRank(1, 2))
        ' Rank 0 puts "Second" before "First", which keeps rank 1.
        Assert.AreEqual(1, subTitles.UpdateRank(0, second))
        Assert.AreEqual({"Second", "First"}, subTitles.GetDataByRank(1).Select(Function(s) s.SubTitleName).ToArray())
        Assert.AreEqual(0L, CLng(subTitles.GetRank(second)))
    End Sub

    <Test>
    Public Sub SubTitlesAreRenamedGivenMissingSignsAndDeleted()
        Dim subTitles As New SignListSubTitlesTableAdapter()
        subTitles.InsertNewSubTitle(1, "Colours", 1, Date.Now)
        Dim id As Long = subTitles.GetDataByIDSignList(1).Single().IDSignListSubTitles
        ' Both updates take the new text first and the id last, and each changes one row.
        Assert.AreEqual(1, subTitles.UpdateNamebyID("Colors", id))
        Assert.AreEqual(1, subTitles.UpdateMissingSigns("red,blue", id))
        Assert.AreEqual("Colors", subTitles.GetSubTitleName(id))
        Assert.AreEqual("red,blue", subTitles.GetMissingSigns(id))
        Assert.AreEqual("Colors", subTitles.GetDataByIDSignListSubTitle(id).Single().SubTitleName)
        Assert.AreEqual(1, subTitles.DeletebyID(id))
        Assert.AreEqual(0, subTitles.GetData().Count)
    End Sub

    <Test>
    Public Sub SignsInASubTitleAreMarkedNewAndCleared()
        Dim subTitles As New SignListSubTitlesTableAdapter()
        subTitles.InsertNewSubTitle(1, "Second", 2, Date.Now)
        subTitles.InsertNewSubTitle(1, "First", 1, Date.Now)
        ' In list 1, first has rank 1 and second has rank 2. House goes into both subtitles, car
        ' only into first.
        Dim first As Long = CLng(subTitles.GetIdFromRank(1, 1))
        Dim second As Long = CLng(subTitles.GetIdFromRank(1, 2))
        Dim house As Long = AddEntry(1, "a")
        Dim car As Long = AddEntry(1, "b")
        Dim signs As New SigninSignListSubTitlesTableAdapter()
        signs.InsertQuery(second, house, Guid.NewGuid(), Date.Now)
        signs.InsertQuery(first, car, Guid.NewGuid(), Date.Now)
        ' Nothing is accepted for the guid and date columns.
        signs.InsertQuery(first, house, Nothing, Nothing)
        Assert.AreEqual({car, house}, signs.GetDataBySubTitle(first).Select(Function(s) s.IDDictionary).ToArray())
        ' Ordered by subtitle rank, first's car and house come before second's house, even though
        ' that row was inserted first.
        Assert.AreEqual({car, house, house}, signs.GetDataBySignsOrderedSubTitleRank(1).Select(Function(s) s.IDDictionary).ToArray())
        ' The first row of the first subtitle is car's, as the assertion above shows.
        Dim carInFirst As Long = signs.GetDataBySubTitles(first)(0).IDSigninSignListSubTitle
        Assert.AreEqual(1, signs.SetNewSigninSubTitle(carInFirst))
        Assert.AreEqual({car}, signs.GetDataByIDSignListSubTitleNewOnly(first).Select(Function(s) s.IDDictionary).ToArray())
        Assert.IsTrue(signs.GetDataBySignListSubTitle(first).FindByIDSigninSignListSubTitle(carInFirst).isNewSign)
        ' Clearing touches both rows of the first subtitle, not only the one marked new, and
        ' returns 2.
        Assert.AreEqual(2, signs.ClearNewInSignListSubTitle(first))
        Assert.AreEqual(0, signs.GetDataByIDSignListSubTitleNewOnly(first).Count)
        ' Nothing in this test marks a sign important.
        Assert.AreEqual(0, signs.GetDataByIDSignListSubTitleImportantOnly(first).Count)
    End Sub

    <Test>
    Public Sub TheVersionIsReadAndSaved()
        Dim version As New VersionTableAdapter()
        ' The first value is the key, and Delete must repeat all five original values to match.
        version.Insert(1, 3, 2, "Dictionary", "SQLite")
        Dim row = version.GetData().Single()
        Assert.AreEqual({3L, 2L}, {row.Major, row.Minor})
        Assert.AreEqual(1, version.Delete(1, 3, 2, "Dictionary", "SQLite"))
    End Sub

End Class
