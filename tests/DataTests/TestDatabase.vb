' Each test works in a fresh folder of its own: the adapters' connection strings name their
' database files relative to the working folder.
Public Module TestDatabase

    Public Sub UseFresh(ByVal ParamArray fileAndSchema As String())
        Dim folder As String = Path.Combine(Path.GetTempPath(), "swsdata-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        For i As Integer = 0 To fileAndSchema.Length - 1 Step 2
            Using conn As New System.Data.SQLite.SQLiteConnection("data source=" & fileAndSchema(i))
                conn.Open()
                Using cmd As New System.Data.SQLite.SQLiteCommand(File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, fileAndSchema(i + 1))), conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
    End Sub

End Module
