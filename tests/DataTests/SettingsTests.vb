Imports SignWriterStudio.Settings.SettingsDataSetTableAdapters

<TestFixture>
Public Class SettingsTests

    <SetUp>
    Public Sub MakeDatabase()
        ' Runs before every test, so the counts below assume only that test's rows.
        TestDatabase.UseFresh("Settings.dat", "Settings.sql")
    End Sub

    <Test>
    Public Sub SettingsRowsAreSavedEditedAndDeleted()
        Dim adapter As New SettingsTableAdapter()
        adapter.Insert(1, "first")
        adapter.Insert(2, "second")
        ' Update takes the new value, then the key and the original value; the original value is
        ' part of the match.
        Assert.AreEqual(1, adapter.Update("changed", 1, "first"))
        ' Row 2 holds "second", so a Delete giving another original value changes nothing and
        ' returns 0.
        Assert.AreEqual(0, adapter.Delete(2, "not what it holds"))
        Assert.AreEqual(1, adapter.Delete(2, "second"))
        Dim table As New SettingsDataSet.SettingsDataTable()
        adapter.Fill(table)
        Assert.AreEqual(1, table.Count)
        Assert.AreEqual("changed", table.FindByIDSettings(1).Settings)
        ' Changing a row of the filled table and passing the table to Update writes that change
        ' back.
        table(0).Settings = "through the table"
        adapter.Update(table)
        Assert.AreEqual("through the table", adapter.GetData()(0).Settings)
    End Sub

    <Test>
    Public Sub FavoritesAreAddedFoundEditedAndDeleted()
        Dim adapter As New FavoritesTableAdapter()
        adapter.InsertNew("Hands", 1, 2, 3, 4)
        adapter.InsertNew("Moves", 5, 6, 7, 8)
        Dim id As Long = CLng(adapter.GetId("Moves"))
        ' FindName and GetId give Nothing for a name that was never saved.
        Assert.AreEqual("Moves", adapter.FindName("Moves"))
        Assert.IsNull(adapter.FindName("Faces"))
        Assert.IsNull(adapter.GetId("Faces"))
        Dim table = adapter.GetData()
        Dim moves = table.FindByIDFavorites(id)
        ' The second value given to InsertNew, 6, reads back as Left.
        Assert.AreEqual(6, moves.Left)
        moves.FavoriteName = "Movements"
        adapter.Update(table)
        ' The rename made through the table keeps the row's id.
        Assert.AreEqual(id, CLng(adapter.GetId("Movements")))
        Assert.AreEqual(1, adapter.DeleteQuery(id))
        Assert.AreEqual({"Hands"}, adapter.GetData().Select(Function(r) r.FavoriteName).ToArray())
    End Sub

    <Test>
    Public Sub FavoritesEditInsideARolledBackTransactionLeavesNothing()
        Dim adapter As New FavoritesTableAdapter()
        adapter.InsertNew("Hands", 1, 2, 3, 4)
        Dim table = adapter.GetData()
        Using conn As New System.Data.SQLite.SQLiteConnection(adapter.PublicConnection.ConnectionString)
            conn.Open()
            Dim trans = conn.BeginTransaction()
            ' After AssignConnection the adapter's commands run on this connection and
            ' transaction, so the rollback undoes both the rename and the added row.
            adapter.AssignConnection(conn, trans)
            table(0).FavoriteName = "Renamed"
            table.AddFavoritesRow("Added", 9, 9, 9, 9, Nothing)
            adapter.Update(table)
            trans.Rollback()
        End Using
        ' A new adapter sees only the row saved before the transaction.
        Assert.AreEqual({"Hands"}, New FavoritesTableAdapter().GetData().Select(Function(r) r.FavoriteName).ToArray())
    End Sub

    <Test>
    Public Sub FavoriteSymbolsAreListedByFavoriteAndRemovedForOneFavoriteOnly()
        Dim adapter As New FavSymbolsTableAdapter()
        adapter.InsertNew(1, 256, 10, 20, 1, 0, 0, 0, 1.5D)
        adapter.InsertNew(1, 512, 30, 40, 2, 1, 0, 0, 1D)
        adapter.InsertNew(2, 768, 50, 60, 1, 0, 0, 0, 1D)
        Dim symbols = adapter.GetDataByFavId(1)
        Assert.AreEqual({256, 512}, symbols.Select(Function(r) r.sym_code).ToArray())
        ' The size, given as the Decimal 1.5, reads back as 1.5F.
        Assert.AreEqual(1.5F, symbols(0).size)
        ' DeleteFav removes favourite 1's two symbols and leaves favourite 2's.
        Assert.AreEqual(2, adapter.DeleteFav(1))
        Dim table As New SettingsDataSet.FavSymbolsDataTable()
        adapter.FillByFavId(table, 1)
        Assert.AreEqual(0, table.Count)
        ' The previous fill left the table empty, so after this one it holds only favourite 2's
        ' symbol.
        adapter.FillByFavId(table, 2)
        Assert.AreEqual({768}, table.Select(Function(r) r.sym_code).ToArray())
    End Sub

End Class
