' Puts symbols into the symbol database in the working folder: the cache queries read symbol,
' basesymbol, symbolgroup and category, which have no adapter of their own.
Public Module SymbolData

    ''' <summary>
    ''' Writes a symbol together with its category, group and base rows. The group code is category
    ''' × 100 + group, so category 2 with group 9 gives 209. The first three rows use INSERT OR
    ''' IGNORE, so symbols sharing a base or group can be added in turn, and the first call's values
    ''' for that row stay. Each symbol is 20 by 30, and its bytes end with code Mod 256, which is 44
    ''' for code 300.
    ''' </summary>
    Public Sub AddSymbol(ByVal code As Integer, ByVal id As String, ByVal category As Integer, ByVal group As Integer, ByVal baseCode As Integer, ByVal baseNum As Integer, ByVal variation As Integer, ByVal fill As Integer, ByVal rotation As Integer, ByVal fills As Integer, ByVal rotations As Integer, ByVal baseName As String)
        Dim groupCode As Integer = category * 100 + group
        Using conn As New System.Data.SQLite.SQLiteConnection("data source=ISWA2010.dat")
            conn.Open()
            Run(conn, "INSERT OR IGNORE INTO category (IDCategory, CategoryName) VALUES (@p0, @p1)", category, "category " & category)
            Run(conn, "INSERT OR IGNORE INTO symbolgroup (sg_code, sg_sym_code, sg_cat_num, sg_grp_num, sg_color) VALUES (@p0, @p1, @p2, @p3, @p4)", groupCode, code, category, group, "0000CC")
            Run(conn, "INSERT OR IGNORE INTO basesymbol (bs_code, bs_sym_code, bs_sg_code, bs_bas_num, bs_var_num, bs_vars, bs_fills, bs_rots, bs_name) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", baseCode, code, groupCode, baseNum, variation, 1, fills, rotations, baseName)
            Run(conn, "INSERT INTO symbol (sym_code, sym_id, sym_fill, sym_rot, sym_w, sym_h, sym_bs_code, sym_sg_code, sym_png) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", code, id, fill, rotation, 20, 30, baseCode, groupCode, New Byte() {137, 80, 78, 71, CByte(code Mod 256)})
        End Using
    End Sub

    Private Sub Run(ByVal conn As System.Data.SQLite.SQLiteConnection, ByVal sql As String, ByVal ParamArray values As Object())
        Using cmd As New System.Data.SQLite.SQLiteCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
