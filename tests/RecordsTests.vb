' This tournament's records (SBR017) driven through its screen as the program joins it: the
' extraction computes the records from the games and stores them in Ｔ記録今回; the grids are edited
' (right-click add, 削除) and 更新 saves them.
Public Class RecordsTests
    Implements IDisposable

    ''' <summary>
    ''' This is the path of a SQLite file that is unique to the test instance; Dispose deletes it.
    ''' </summary>
    Private ReadOnly _dataFile As String

    Public Sub New()
        ' The GUID in "N" format is 32 hex digits with no hyphens, so file names of concurrent
        ' instances cannot collide.
        _dataFile = Path.Combine(Path.GetTempPath(), "records_" & Guid.NewGuid().ToString("N") & ".mdb")
        Using cn As New SqliteConnection("Data Source=" & _dataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                ' The whole schema script next to the test assembly runs as one command, creating
                ' every table empty.
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' This points the program's own connections at this file, so the screens read and write
        ' the rows the test inserts.
        FxConnectionFactory.DataFileOverride = _dataFile
        FxMessage.ShownMessages.Clear()
        FxMessage.TestAnswer = Function(m) DialogResult.OK

        ' One game of two teams: 山田 drives in 3 runs, 田中 1.
        Scalar("INSERT INTO 大会名(大会名) VALUES ('春季大会')")
        Scalar("INSERT INTO チーム(チーム番号, チーム名) VALUES (1, 'Ａチーム')")
        Scalar("INSERT INTO チーム(チーム番号, チーム名) VALUES (2, 'Ｂチーム')")
        Scalar("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (1, '10', '山田')")
        Scalar("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (2, '20', '田中')")
        ' Game 1 is played by team 1 (先攻) and team 2, 5–3, dated 2024, which is the year Extract
        ' expects the screen to show.
        Scalar("INSERT INTO 試合情報(試合番号, 先攻チーム番号, 後攻チーム番号, 先合計, 後合計, 試合日, 試合時間, 開始時間, 終了時間) " &
               "VALUES (1, 1, 2, 5, 3, '2024-05-01 00:00:00', '1899-12-30 01:30:00', '10:00', '11:30')")
        ' 区分 1 marks batting rows; each player has 4 plate appearances in game 1.
        Scalar("INSERT INTO 選手成績(区分, チーム番号, 試合番号, 試合日, 背番号, 打席数, 打数, 安打, 打点, 得点) VALUES (1, 1, 1, '2024-05-01 00:00:00', '10', 4, 4, 3, 3, 1)")
        Scalar("INSERT INTO 選手成績(区分, チーム番号, 試合番号, 試合日, 背番号, 打席数, 打数, 安打, 打点, 得点) VALUES (1, 2, 1, '2024-05-01 00:00:00', '20', 4, 3, 1, 1, 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        AbsReportPreview.ShowHook = Nothing
        FxConnectionFactory.DataFileOverride = Nothing
        ' Pools are cleared before File.Delete, so no pooled connection keeps the file open.
        SqliteConnection.ClearAllPools()
        File.Delete(_dataFile)
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Function Scalar(sql As String) As Object
        ' Every call opens its own connection and closes it, so rows inserted here are visible to
        ' the screen's connections.
        Using cn As New SqliteConnection("Data Source=" & _dataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function Count(where As String) As Long
        ' The condition is appended to the query as given; "1 = 1" counts every stored row.
        Return Convert.ToInt64(Scalar("SELECT COUNT(*) FROM Ｔ記録今回 WHERE " & where))
    End Function

    ''' <summary>今回の記録抽出 for the 年度 the screen shows (the first game's year).</summary>
    Private Shared Sub Extract(form As Form)
        ' The year check comes before the click, so a wrong 年度 fails here and not in a later
        ' count.
        Assert.Equal("2024", Find(Of FxTextBox)(form, "txt01").Value)
        Find(Of FxButton)(form, "btn04").PerformClick()
    End Sub

    ''' <summary>The grid record (0-based) whose 項目ID is itemId, or -1.</summary>
    Private Shared Function RecordOf(spd As NC.Fx.Windows.Forms.FxSpread.FxSpread, itemId As String) As Integer
        ' The search stops before the grid's last row; the full-width test also counts Rows.Count
        ' - 1 rows.
        For i As Integer = 0 To spd.Rows.Count - 2
            ' Record numbers are 0-based, as Cells uses them; -1 means that no record has the
            ' item.
            If spd.Cells(i, "項目ID").Value.ToString = itemId Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub ExtractionStoresRecordsComputedFromTheGames()
        Using form As New SoftBallScore.SBR017()
            form.Show()
            Extract(form)

            Assert.DoesNotContain(FxMessage.ShownMessages, Function(m) DirectCast(m, FxMessage).Id = "E9011")
            ' 最多打点数(個人・1試合): the best single-game total, with the player and team.
            Assert.Equal("3", Convert.ToString(Scalar("SELECT 記録表示 FROM Ｔ記録今回 WHERE 項目ＩＤ = 302")))
            ' The holder is stored as player name with the team in full-width brackets.
            Assert.Equal("山田（Ａチーム）", Convert.ToString(Scalar("SELECT チーム名１ FROM Ｔ記録今回 WHERE 項目ＩＤ = 302")))
            Assert.Equal(0L, Count("年度 <> '2024'"))
            ' Items entered by hand get an empty row to fill in.
            Assert.Equal(1L, Count("項目ＩＤ = 200"))
            ' The grids show what was stored.
            Assert.NotEqual(-1, RecordOf(Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd03"), "302"))
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnTheButtonDuringTheExtractionStartsNoSecondRun()
        Using form As New SoftBallScore.SBR017()
            form.Show()
            ' The second click waits in the message queue, which the extraction pumps.
            form.BeginInvoke(New MethodInvoker(Sub() Find(Of FxButton)(form, "btn04").PerformClick()))
            Extract(form)
        End Using

        ' The count is taken after the form is disposed, so any late message would already be
        ' recorded.
        Assert.Equal(1, FxMessage.ShownMessages.Cast(Of FxMessage)().Count(Function(m) m.Id = "Q1016"))
    End Sub

    <Fact>
    Public Sub RowsAddedAndDeletedInTheGridsAreSavedByUpdate()
        Using form As New SoftBallScore.SBR017()
            form.Show()
            Extract(form)
            ' This is the total stored by the extraction; deleting one row and adding one must
            ' leave it unchanged on update.
            Dim stored As Long = Count("1 = 1")

            ' 削除 (btn03) removes the selected 打撃の部 row.
            Dim spd03 As NC.Fx.Windows.Forms.FxSpread.FxSpread = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd03")
            ' Select's row argument is one past the 0-based record index that RecordOf returns.
            spd03.Select(RecordOf(spd03, "302") + 1, 1)
            Find(Of FxButton)(form, "btn03").PerformClick()
            Assert.Equal(-1, RecordOf(spd03, "302"))

            ' The right-click item 最多連続奪三振を追加 adds a row to 投手の部.
            Dim menu As ContextMenuStrip = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd02").ContextMenuStrip
            menu.Items("ToolStripMenuItem16").PerformClick()

            ' The earlier messages are cleared so that I0001 can only come from the update.
            FxMessage.ShownMessages.Clear()
            Find(Of FxButton)(form, "btnAdd").PerformClick()

            Assert.Contains(FxMessage.ShownMessages, Function(m) DirectCast(m, FxMessage).Id = "I0001")
            Assert.Equal(0L, Count("項目ＩＤ = 302"))
            ' Item 204 is expected twice after the update: the stored row and the row added from
            ' the menu.
            Assert.Equal(2L, Count("項目ＩＤ = 204"))
            Assert.Equal(stored, Count("1 = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub AValueTypedIntoAnAddedRowIsSavedByUpdate()
        Using form As New SoftBallScore.SBR017()
            form.Show()
            Extract(form)
            ' 最多打点数(個人・1試合)を追加: the new row follows the extracted 302 row; 5 is typed into it.
            Dim spd03 As NC.Fx.Windows.Forms.FxSpread.FxSpread = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd03")
            ' The added 302 row lands right after the extracted one, so RecordOf + 1 addresses it.
            spd03.ContextMenuStrip.Items("ToolStripMenuItem22").PerformClick()
            spd03.Cells(RecordOf(spd03, "302") + 1, "記録").Value = "5"
            Find(Of FxButton)(form, "btnAdd").PerformClick()
        End Using

        ' The values are sorted before joining, so the result reads "3,5" whatever order the rows
        ' were saved in.
        Assert.Equal("3,5", Convert.ToString(Scalar("SELECT group_concat(記録表示) FROM (SELECT 記録表示 FROM Ｔ記録今回 WHERE 項目ＩＤ = 302 ORDER BY 記録表示)")))
    End Sub

    <Fact>
    Public Sub PrintHandsTheReportTheStoredRecords()
        Dim reportName As String = Nothing
        Dim tables As List(Of DataTable) = Nothing
        AbsReportPreview.ShowHook =
            Sub(p)
                ' _cr is the report handed to the preview; its Name identifies which report is
                ' shown.
                reportName = p._cr.Name
                tables = p.ShownTables()
            End Sub

        Using form As New SoftBallScore.SBR017()
            form.Show()
            Extract(form)
            Find(Of FxButton)(form, "btnPrint").PerformClick()
        End Using

        ' SBR017 prints with the SBR016 report.
        Assert.Equal("SBR016Report", reportName)
        ' The 打撃の部 table holds the stored 最多打点数 row with its value and player.
        Dim batting As DataTable = tables.Single(Function(t) t.TableName = "dtSBR016_03")
        ' Single fails the test if item 302 is missing or appears twice in the 打撃の部 table.
        Dim rbi As DataRow = batting.Rows.Cast(Of DataRow).Single(Function(r) r("KOUMOKU_ID").ToString() = "302")
        Assert.Equal("3", rbi("KIROKU_HYOJI").ToString())
        Assert.Equal("山田（Ａチーム）", rbi("TEAM_NAME1").ToString())
        ' The header table dtSBR016 carries the tournament name from 大会名.
        Assert.Equal("春季大会", tables.Single(Function(t) t.TableName = "dtSBR016").Rows(0)("TAIKAIMEI").ToString())
    End Sub

    <Fact>
    Public Sub NewRecordsAreLoadedAndAnEditedOneIsSavedByUpdate()
        ' Ｔ記録新 as the menu's 記録更新 leaves it (one row per section).
        Scalar("INSERT INTO Ｔ記録新(区分, 項目ＩＤ, 項目, 記録表示, 試合番号, チーム名１, 年度) VALUES (1, 104, '最多得点(1試合)', '12', 3, 'Ａチーム', '2023')")
        Scalar("INSERT INTO Ｔ記録新(区分, 項目ＩＤ, 項目, 記録表示, 試合番号, チーム名１, 年度) VALUES (2, 202, '最多奪三振(1試合)', '9', 4, '田中（Ｂチーム）', '2023')")
        Scalar("INSERT INTO Ｔ記録新(区分, 項目ＩＤ, 項目, 記録表示, 試合番号, チーム名１, 年度) VALUES (3, 302, '最多打点数(個人・1試合)', '5', 5, '山田（Ａチーム）', '2023')")

        Using form As New SoftBallScore.SBR018()
            form.Show()
            Dim spd03 As NC.Fx.Windows.Forms.FxSpread.FxSpread = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd03")
            Dim row As Integer = RecordOf(spd03, "302")
            Assert.Equal("5", spd03.Cells(row, "記録").Value.ToString())
            Assert.NotEqual(-1, RecordOf(Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd01"), "104"))
            Assert.NotEqual(-1, RecordOf(Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd02"), "202"))

            spd03.Cells(row, "記録").Value = "6"
            ' Editing the record and pressing 更新 changes the existing row; the count of 3 shows no
            ' row was added.
            Find(Of FxButton)(form, "btnAdd").PerformClick()
        End Using

        Assert.Contains(FxMessage.ShownMessages, Function(m) DirectCast(m, FxMessage).Id = "I0001")
        Assert.Equal("6", Convert.ToString(Scalar("SELECT 記録表示 FROM Ｔ記録新 WHERE 項目ＩＤ = 302")))
        Assert.Equal(3L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM Ｔ記録新")))
    End Sub

    <Fact>
    Public Sub ARowIsAddedAfterAGameNumberTypedInFullWidthDigits()
        Scalar("INSERT INTO Ｔ記録新(区分, 項目ＩＤ, 項目, 記録表示, 試合番号, チーム名１, 年度) VALUES (3, 302, '最多打点数(個人・1試合)', '5', 5, '山田（Ａチーム）', '2023')")
        Using form As New SoftBallScore.SBR018()
            form.Show()
            Dim spd03 As NC.Fx.Windows.Forms.FxSpread.FxSpread = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd03")
            ' The game number is typed in full-width digits before the add.
            spd03.Cells(RecordOf(spd03, "302"), "試合番号").Value = "１２"
            spd03.ContextMenuStrip.Items("ToolStripMenuItem22").PerformClick()
            ' Two 302 records mean the row was still added after the full-width game number.
            Assert.Equal(2, Enumerable.Range(0, spd03.Rows.Count - 1).Count(Function(i) spd03.Cells(i, "項目ID").Value.ToString = "302"))
        End Using
    End Sub

End Class
