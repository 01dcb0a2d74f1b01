' Tests of the record grid (FxSpread stand-in) as the screens lay it out: the venue list of SBE002 and
' the inning score grid of SBE006, each through the screen's own designer layout, mapping rules and handlers.

Public Class SpreadTests

    ''' <summary>
    ''' Controls.Find with True also searches nested containers. Index (0) throws when no control
    ''' has the name, and DirectCast throws when the control found is not an FxSpread, so a renamed
    ''' or retyped grid fails here first.
    ''' </summary>
    Private Shared Function Grid(form As Form, name As String) As FxSpread
        Return DirectCast(form.Controls.Find(name, True)(0), FxSpread)
    End Function

    ''' <summary>
    ''' Three venues numbered 10, 11 and 12 with display order 1 to 3. The middle one has DBNull in
    ''' "会場名英語表記", so the export can be checked to carry a blank cell back as DBNull.
    ''' </summary>
    Private Shared Function Venues() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("会場番号", GetType(Integer))
        dt.Columns.Add("会場名", GetType(String))
        dt.Columns.Add("表示順", GetType(Integer))
        dt.Columns.Add("会場名英語表記", GetType(String))
        dt.Rows.Add(10, "市民球場", 1, "City Park")
        dt.Rows.Add(11, "県営球場", 2, DBNull.Value)
        dt.Rows.Add(12, "河川敷", 3, "River")
        Return dt
    End Function

    <Fact>
    Public Sub VenueListShowsImportedVenuesAndExportsTheMovedOrder()
        Using f As New SBE002
            Dim spd As FxSpread = Grid(f, "spd01")
            spd.MappingProvider("KaijyoList").Import(Venues())

            ' one title row, then one row per venue; column 0 numbers the venues
            Assert.Equal(4, spd.Rows.Count)
            ' Grid row r holds table row r-1 and grid column c holds table column c-1. Row 2,
            ' column 1 is therefore the second venue's "会場名", and row 3, column 4 is the third
            ' venue's "会場名英語表記".
            Assert.Equal("県営球場", spd.Cells(2, 1).Value.ToString())
            Assert.Equal("River", spd.Cells(3, 4).Value.ToString())
            ' Row 3 shows "3", so the numbering starts at 1 on the first venue row, not on the
            ' title row.
            Assert.Equal("3", spd.Cells(3, 0).Value.ToString())

            ' Row 3 holds venue 12. MoveUp swaps it with row 2 (venue 11), and the selection
            ' follows the moved row to index 2.
            spd.Rows.SelectedIndex = 3
            spd.MoveUp()
            Assert.Equal(2, spd.Rows.SelectedIndex)

            ' Export reads the grid in its on-screen order, so the numbers come back as 10, 12,
            ' 11. The DBNull of venue 11 travels with its row to export index 2.
            Dim back As DataTable = spd.MappingProvider("KaijyoList").ExportDataTable
            Assert.Equal({10, 12, 11}, back.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("会場番号"))).ToArray())
            Assert.Equal("河川敷", back.Rows(1)("会場名"))
            Assert.Equal(DBNull.Value, back.Rows(2)("会場名英語表記"))
        End Using
    End Sub

    <Fact>
    Public Sub ScoreGridVerifyMarksTheEmptyTeamCellAndClearErrorTakesTheMarkOff()
        Using f As New SBE006
            Dim spd As FxSpread = Grid(f, "spd02")
            ' The mapping's own export gives an empty table with the score columns. New rows are
            ' built from it, so the test names no columns it does not check.
            Dim score As DataTable = spd.MappingProvider("Score").ExportDataTable
            ' Two blank rows, one per team. After Import they sit on grid rows 2 and 3, which
            ' export as rows 0 and 1.
            score.Rows.Add(score.NewRow())
            score.Rows.Add(score.NewRow())
            spd.MappingProvider("Score").Import(score)
            ' The colour is captured before Verify, so the mark is detected as any change from it
            ' rather than as one particular colour.
            Dim normal As Color = spd.Cells(2, 1).BackColor

            ' the screen's CellVerifing handler rejects a missing first team
            Assert.False(spd.Verify(False))
            Assert.NotEqual(normal, spd.Cells(2, 1).BackColor)

            ' ClearError must bring the cell back to exactly the colour read before Verify.
            spd.ClearError()
            Assert.Equal(normal, spd.Cells(2, 1).BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ScoreGridExportsTheInningsUnderTheGameColumns()
        Using f As New SBE006
            Dim spd As FxSpread = Grid(f, "spd02")
            Dim score As DataTable = spd.MappingProvider("Score").ExportDataTable
            score.Rows.Add(score.NewRow())
            score.Rows.Add(score.NewRow())
            spd.MappingProvider("Score").Import(score)
            ' Grid column 2 exports as "先１" and column 16 as "先合計". "1X" is kept as typed, and the
            ' integer 3 comes back as "3", so the checks compare strings and do not depend on the
            ' column types.
            spd.Cells(2, 2).Value = "3"
            spd.Cells(3, 2).Value = "1X"
            spd.Cells(2, 16).Value = 3

            Dim back As DataTable = spd.MappingProvider("Score").ExportDataTable
            Assert.Equal("3", back.Rows(0)("先１").ToString())
            Assert.Equal("1X", back.Rows(1)("先１").ToString())
            Assert.Equal("3", back.Rows(0)("先合計").ToString())
        End Using
    End Sub

    <Fact>
    Public Sub ScoreGridTeamCellShowsTheTeamNameAndExportsTheTeamNumber()
        ' TestDatabase points the data layer at its own file, so SBE006 reads these rows. Game 1
        ' has team 2 batting first and team 1 second.
        Using db As New TestDatabase()
            db.Execute("INSERT INTO 大会名(大会名, タイブレーク) VALUES ('春季大会', 8)")
            db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (1, '東京A')")
            db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (2, '大阪B')")
            db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号) VALUES (1, '2024-05-01 00:00:00', 2, 1)")
            ' Every message is answered OK, so no dialog blocks the test. The list is cleared here
            ' so the check after the form closes sees only messages from this test.
            NC.Fx.Utilities.Message.FxMessage.ShownMessages.Clear()
            NC.Fx.Utilities.Message.FxMessage.TestAnswer = Function(m) DialogResult.OK
            Using f As New SBE006
                f.Show()
                f.Controls.Find("txt01", True).OfType(Of NC.Fx.Windows.Forms.FxTextBox)().First().Value = "1"
                ' The game is loaded into the score grid only when the first body verifies and the
                ' form moves to the next body.
                If f.Bodys(0).Verify() Then f.Bodys.MoveNext()
                Dim spd As FxSpread = Grid(f, "spd02")
                ' The inner DataGridView is read directly to compare the raw cell value with what
                ' FxSpread reports as Text and Value.
                Dim cells As DataGridView = spd.Controls.OfType(Of DataGridView)().First()

                ' the loaded game shows its teams by name and gives their numbers as values
                Assert.Equal("大阪B", cells.Rows(2).Cells(1).Value)
                Assert.Equal("大阪B", spd.Cells(2, 1).Text)
                Assert.Equal("2", spd.Cells(2, 1).Value.ToString())

                ' picking a team in the list stores its name in the cell and exports its number
                cells.Rows(2).Cells(1).Value = "東京A"
                Dim back As DataTable = spd.MappingProvider("Score").ExportDataTable
                Assert.Equal("1", back.Rows(0)("チーム番号").ToString())
                Assert.Equal("1", back.Rows(1)("チーム番号").ToString())
            End Using
            Assert.Empty(NC.Fx.Utilities.Message.FxMessage.ShownMessages)
            NC.Fx.Utilities.Message.FxMessage.TestAnswer = Nothing
            ' Clearing the pools drops pooled connections to the data file before
            ' TestDatabase.Dispose deletes it.
            Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        End Using
    End Sub

End Class
