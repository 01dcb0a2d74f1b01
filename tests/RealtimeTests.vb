' リアルタイム入力 (SBE020) driven through its screen as SBE006 opens it (New SBE020(試合番号)):
' batters looked up by number and saved per team, at-bat results by inning, a pitcher's record
' counted with +/- and saved, pitcher rows deleted, and the preview of the results.
Public Class RealtimeTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own TestDatabase, because xUnit builds a new instance of the class for
    ''' every Fact, so a test sees only the rows this constructor inserts.
    ''' </summary>
    Private ReadOnly _db As New TestDatabase()

    Public Sub New()
        ' Clearing the recorded messages first means Shown finds only messages raised during this
        ' test.
        FxMessage.ShownMessages.Clear()
        ' Every confirmation the screen asks is answered OK, so a save never waits on a dialog.
        FxMessage.TestAnswer = Function(m) DialogResult.OK
        _db.Execute("INSERT INTO 大会名(大会名) VALUES ('春季大会')")
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (1, 'Ａチーム')")
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (2, 'Ｂチーム')")
        ' Team 1 (先攻 in game 3) has 山田 #18, and team 2 (後攻) has 佐藤 #7 and 鈴木 #11; the tests look
        ' these players up by number.
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (1, '18', '山田')")
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (2, '7', '佐藤')")
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (2, '11', '鈴木')")
        ' Game 3 is the one Open passes to SBE020, with team 1 batting first and team 2 second.
        _db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号) VALUES (3, '2024-05-01 00:00:00', 1, 2)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The static hooks are reset so that no answer or preview capture carries into another
        ' test class.
        FxMessage.TestAnswer = Nothing
        AbsReportPreview.ShowHook = Nothing
        ' Pooled connections are cleared before the database is disposed, so none of them still
        ' holds it.
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        _db.Dispose()
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' The search goes through nested containers; if no control has the name, the (0) index
        ' throws, and the test fails at that lookup.
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Click(form As Form, name As String)
        ' PerformClick raises the button's Click handler as a user's click would.
        Find(Of FxButton)(form, name).PerformClick()
    End Sub

    Private Shared Function Shown(id As String) As Boolean
        Return FxMessage.ShownMessages.Exists(Function(m) DirectCast(m, FxMessage).Id = id)
    End Function

    Private Shared Function Open() As SoftBallScore.SBE020
        ' Show is needed so the form's load code runs and fills the team names and grids before a
        ' test touches them.
        Dim form As New SoftBallScore.SBE020(3)
        form.Show()
        Return form
    End Function

    ''' <summary>Shows the 先攻 (1) or 後攻 (2) tab.</summary>
    Private Shared Sub ShowSide(form As Form, side As Integer)
        Dim tab = Find(Of TabControl)(form, "TabControl1")
        ' Side 2 selects the second tab, and any other value selects the first, e.g. side 1 gives
        ' index 0.
        tab.SelectedIndex = If(side = 2, 1, 0)
    End Sub

    Private Shared Sub SaveBatter(form As Form, backNo As String, order As String, posi As String)
        Find(Of FxTextBox)(form, "txtBatterNUM").Value = backNo
        ' The search must run before the save, because it is what fills txtBatterNM from the
        ' number.
        Click(form, "btnBatterSearch")
        Find(Of FxComboBox)(form, "CMB_BatterOrder").Text = order
        Find(Of FxComboBox)(form, "CMB_POSI1").Value = posi
        Click(form, "btnBatter")
    End Sub

    Private Shared Sub SavePitcher(form As Form, backNo As String, goals As Integer)
        Find(Of FxTextBox)(form, "txtPitcherNUM").Value = backNo
        Find(Of FxComboBox)(form, "CMB_PircherOrder").Text = "1"
        ' Each btnAdd1 click raises the count by one, so goals = 0 saves the pitcher with nothing
        ' counted.
        For i As Integer = 1 To goals
            Click(form, "btnAdd1")
        Next
        Click(form, "btnPitcherRecord")
    End Sub

    <Fact>
    Public Sub BattersLookedUpByNumberAreSavedForBothTeams()
        Using form = Open()
            Assert.Equal("Ａチーム", Find(Of FxTextBox)(form, "txtFTeamNM").Value)
            SaveBatter(form, "18", "1", "6")
            Assert.Equal("山田", Find(Of FxTextBox)(form, "txtBatterNM").Value)
            ShowSide(form, 2)
            SaveBatter(form, "7", "3", "2")

            ' The 先攻 row reads name 山田, order 1, position 6 and side flag 1.
            Assert.Equal("山田/1/6/1", _db.Scalar("SELECT 選手名 || '/' || 打順 || '/' || 守備位置1 || '/' || 先攻後攻フラグ FROM リアルタイム打者 WHERE チーム番号 = 1"))
            Assert.Equal("佐藤/3/2/2", _db.Scalar("SELECT 選手名 || '/' || 打順 || '/' || 守備位置1 || '/' || 先攻後攻フラグ FROM リアルタイム打者 WHERE チーム番号 = 2"))
            Dim spd = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spdPBatter")
            ' After the 後攻 save, 佐藤 appears in the 後攻 batter grid as its first record.
            Assert.Equal("佐藤", spd.Cells(0, "PLAYER_NM").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NumberWithNoPlayerClearsTheNameAndSaysSo()
        Using form = Open()
            Find(Of FxTextBox)(form, "txtBatterNUM").Value = "18"
            ' The first search fills 山田, so the empty name after searching 99 shows that the
            ' failed lookup cleared it.
            Click(form, "btnBatterSearch")
            Find(Of FxTextBox)(form, "txtBatterNUM").Value = "99"
            Click(form, "btnBatterSearch")
            Assert.Equal("", Find(Of FxTextBox)(form, "txtBatterNM").Value)
            Assert.True(Shown("E0081"))
            Click(form, "btnBatter")
            ' A save after a failed lookup writes no batter row.
            Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT COUNT(*) FROM リアルタイム打者")))
        End Using
    End Sub

    <Fact>
    Public Sub AtBatResultsAreRecordedByInningAgainstTheFieldingPitcher()
        Using form = Open()
            ShowSide(form, 2)
            ' 鈴木 #11 is saved as the 後攻 pitcher first, so the 先攻 at-bat below is recorded against
            ' him.
            SavePitcher(form, "11", 0)
            ShowSide(form, 1)
            Find(Of FxComboBox)(form, "cmbInning2").Text = "2"
            Find(Of FxTextBox)(form, "txtBatterNUM").Value = "18"
            Find(Of FxRadioButton)(form, "rdoBattingTyp2").Checked = True
            Find(Of FxComboBox)(form, "cmbResult1").Value = "7"
            Find(Of FxComboBox)(form, "cmbResult2").Text = "左安"
            Click(form, "btnBatterRecord")

            ' Traced: inning 2, 表裏 1 for the 先攻 side, order 1, 山田, type 2, 左安 at position 7,
            ' pitcher 鈴木 #11.
            Assert.Equal("2/1/1/山田/2/左安/7/鈴木/11", _db.Scalar("SELECT イニング || '/' || 表裏 || '/' || 打順 || '/' || 打者名 || '/' || 成績種別 || '/' || 成績 || '/' || 成績ポジション || '/' || 投手名 || '/' || 投手背番号 FROM リアルタイム結果"))
            Dim spd = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spdResult")
            Assert.Equal("2 表", spd.Cells(0, "INNING").Text)
            ' the next at-bat of the same inning is the 2nd batter, numbered after the first
            Assert.Equal("2", Find(Of FxComboBox)(form, "cmbBatter2").Text)
            Find(Of FxTextBox)(form, "txtBatterNUM").Value = "18"
            Find(Of FxRadioButton)(form, "rdoBattingTyp1").Checked = True
            Find(Of FxComboBox)(form, "cmbResult1").Value = "7"
            Find(Of FxComboBox)(form, "cmbResult2").Text = "左飛"
            Click(form, "btnBatterRecord")
            ' The second at-bat of inning 2 gets ナンバー 2 and order 2, following the first.
            Assert.Equal(2L, Convert.ToInt64(_db.Scalar("SELECT ナンバー FROM リアルタイム結果 WHERE 成績 = '左飛'")))
            Assert.Equal("2", Convert.ToString(_db.Scalar("SELECT 打順 FROM リアルタイム結果 WHERE 成績 = '左飛'")))
        End Using
    End Sub

    <Fact>
    Public Sub ResultChoicesFollowTheTypeAndPosition()
        Using form = Open()
            Find(Of FxRadioButton)(form, "rdoBattingTyp2").Checked = True
            Find(Of FxComboBox)(form, "cmbResult1").Value = "7"
            Dim items = Find(Of FxComboBox)(form, "cmbResult2").Items.Cast(Of Object).Select(Function(o) o.ToString()).ToList()
            Assert.Contains("左安", items)
            ' With type 2 and position 7, 左安 is offered and 左飛 is not; the inning test records 左飛
            ' under type 1.
            Assert.DoesNotContain("左飛", items)
        End Using
    End Sub

    <Fact>
    Public Sub PitcherCountsGoUpAndDownButNotBelowZeroAndSaveOnce()
        Using form = Open()
            Find(Of FxTextBox)(form, "txtPitcherNUM").Value = "18"
            Find(Of FxComboBox)(form, "CMB_PircherOrder").Text = "1"
            ' Traced: two adds and one pull leave txtGoal at 1.
            Click(form, "btnAdd1") : Click(form, "btnAdd1") : Click(form, "btnPull1")
            ' btnPull2 at 0 leaves txtSelfGoal at 0.
            Click(form, "btnPull2")
            Click(form, "btnAdd4")
            Assert.Equal("1", Find(Of FxTextBox)(form, "txtGoal").Value)
            Assert.Equal("0", Find(Of FxTextBox)(form, "txtSelfGoal").Value)
            ' The first save writes the row; the btnAdd2 click and second save below must update
            ' that row, not add another.
            Click(form, "btnPitcherRecord")
            Click(form, "btnAdd2")
            Click(form, "btnPitcherRecord")

            Assert.Equal(1L, Convert.ToInt64(_db.Scalar("SELECT COUNT(*) FROM リアルタイム投手")))
            ' The expected values come from txtGoal 1, the 自責点 added after the first save, and the
            ' one btnAdd4 click.
            Assert.Equal("山田/1/1/1", _db.Scalar("SELECT 選手名 || '/' || 失点 || '/' || 自責点 || '/' || 暴投 FROM リアルタイム投手 WHERE チーム番号 = 1"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAPitcherRowRemovesItsRecord()
        Using form = Open()
            ShowSide(form, 2)
            SavePitcher(form, "7", 2)
            Dim spd = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spdPPitcher")
            Assert.Equal("佐藤", spd.Cells(0, "PLAYER_NM").Text)
            ' The delete acts on the selected record, so record 0 (佐藤) is selected first.
            spd.SelectedRecordIndex = 0
            Click(form, "btnDelPPitcher")
            Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT COUNT(*) FROM リアルタイム投手")))
        End Using
    End Sub

    <Fact>
    Public Sub ChosenPositionOpensTheNextAndABlankOneClosesTheRest()
        Using form = Open()
            Dim posi = {"CMB_POSI1", "CMB_POSI2", "CMB_POSI3", "CMB_POSI4"}.Select(Function(n) Find(Of FxComboBox)(form, n)).ToArray()
            Assert.False(posi(1).Enabled)
            ' Setting a position enables the next box: POSI1 opens POSI2, and POSI2 opens POSI3,
            ' while POSI4 stays closed.
            posi(0).Value = "1"
            posi(1).Value = "7"
            Assert.True(posi(2).Enabled)
            Assert.False(posi(3).Enabled)
            ' Blanking POSI1 disables every later box and clears POSI2's value.
            posi(0).Value = ""
            Assert.False(posi(1).Enabled)
            Assert.False(posi(2).Enabled)
            Assert.Equal("", posi(1).Value)
        End Using
    End Sub

    ' 山田 is listed from the batting order only (打者情報更新 never pressed); その他 asks for no position.
    <Fact>
    Public Sub PreviewShowsAnOtherResultOfABatterListedFromTheBattingOrder()
        ' The saved batting order lists 山田 #18 as the first 先攻 batter at position 6 for game 3,
        ' with a Ｔ打順表_SUB row for the same game and date.
        _db.Execute("INSERT INTO Ｔ打順表(試合番号, 日付, 先攻チーム番号, 先氏名１, 先背番号１, 先位置１) VALUES (3, '2024-05-01 00:00:00', 1, '山田', '18', '6')")
        _db.Execute("INSERT INTO Ｔ打順表_SUB(試合番号, 日付) VALUES (3, '2024-05-01 00:00:00')")
        Dim tables As List(Of DataTable) = Nothing
        ' The hook receives the preview and captures the tables it would show; Dispose resets it.
        AbsReportPreview.ShowHook = Sub(p) tables = p.ShownTables().ToList()
        Using form = Open()
            Find(Of FxTextBox)(form, "txtBatterNUM").Value = "18"
            Find(Of FxRadioButton)(form, "rdoBattingTyp3").Checked = True
            Find(Of FxComboBox)(form, "cmbResult2").Text = "四球"
            Click(form, "btnBatterRecord")
            Click(form, "btnPre")
        End Using
        Assert.False(Shown("E0000"))
        Assert.NotNull(tables)
        ' The preview must hold a row for 山田 whose 成績1_1 is 四球.
        Assert.Contains(tables, Function(t) t.Rows.Cast(Of DataRow).Any(Function(r) r.Table.Columns.Contains("選手名") AndAlso r("選手名").ToString() = "山田" AndAlso r("成績1_1").ToString() = "四球"))
    End Sub

End Class
