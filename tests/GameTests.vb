' 試合情報 (SBE006) and 大会速報 (SBE006C) driven through their screens as the program joins
' them: a game is looked up by its number, its inning scores typed into the score grid, and 登録 saves
' it with totals and win/loss; 先攻後攻入替え is refused once the game has records; the bulletin
' screen saves its rows of players and the commentary.
Public Class GameTests
    Implements IDisposable

    Private ReadOnly _db As New TestDatabase()

    Public Sub New()
        FxMessage.ShownMessages.Clear()
        FxMessage.TestAnswer = Function(m) DialogResult.OK
        _db.Execute("INSERT INTO 大会名(大会名, タイブレーク) VALUES ('春季大会', 8)")
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (1, 'Ａチーム')")
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (2, 'Ｂチーム')")
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (1, '18', '山田')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        _db.Dispose()
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Shown(id As String) As Boolean
        Return FxMessage.ShownMessages.Exists(Function(m) DirectCast(m, FxMessage).Id = id)
    End Function

    ''' <summary>Types a value into a grid cell as the user does (the grid raises its change event).</summary>
    Private Shared Sub TypeInto(spd As NC.Fx.Windows.Forms.FxSpread.FxSpread, row As Integer, col As Integer, value As Object)
        Dim grid As DataGridView = spd.Controls.OfType(Of DataGridView)().First()
        grid.Rows(row).Cells(col).Value = value
    End Sub

    ''' <summary>SBE006 with game gameNo looked up in the header (Enter on 試合番号).</summary>
    Private Shared Function OpenGame(gameNo As Integer) As SoftBallScore.SBE006
        Dim form As New SoftBallScore.SBE006()
        form.Show()
        LookUp(form, gameNo)
        Return form
    End Function

    ''' <summary>Game gameNo typed into the header's 試合番号 of an open SBE006.</summary>
    Private Shared Sub LookUp(form As SoftBallScore.SBE006, gameNo As Integer)
        Find(Of FxTextBox)(form, "txt01").Value = gameNo.ToString()
        ' Enter on 試合番号 (the header's VerifyTrigger): the header is checked, then the body opens.
        If form.Bodys(0).Verify() Then form.Bodys.MoveNext()
    End Sub

    ''' <summary>Types the teams (先攻 1, 後攻 2) and the innings, e.g. {"1","0","2"} and {"0","1","X"}.</summary>
    Private Shared Sub EnterScores(form As SoftBallScore.SBE006, senko As String(), koko As String())
        Dim spd02 = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd02")
        TypeInto(spd02, 2, 1, 1)
        TypeInto(spd02, 3, 1, 2)
        For i As Integer = 0 To senko.Length - 1
            TypeInto(spd02, 2, 2 + i, senko(i))
            TypeInto(spd02, 3, 2 + i, koko(i))
        Next
        Find(Of FxTextBox)(form, "txt04").Value = "10:00"
        Find(Of FxTextBox)(form, "txt05").Value = "11:30"
    End Sub

    <Fact>
    Public Sub GameRegisteredWithInningScoresSavesTotalsAndWinner()
        Using form = OpenGame(1)
            EnterScores(form, {"1", "0", "2"}, {"0", "1", "X"})
            Find(Of FxButton)(form, "btnAdd").PerformClick()

            Assert.False(Shown("E9011"))
            Assert.Equal(3L, Convert.ToInt64(_db.Scalar("SELECT 先合計 FROM 試合情報 WHERE 試合番号 = 1")))
            Assert.Equal(1L, Convert.ToInt64(_db.Scalar("SELECT 後合計 FROM 試合情報 WHERE 試合番号 = 1")))
            Assert.Equal(1L, Convert.ToInt64(_db.Scalar("SELECT 先攻勝ち FROM 試合情報 WHERE 試合番号 = 1")))
            Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT 後攻勝ち FROM 試合情報 WHERE 試合番号 = 1")))
            Assert.Equal("X", Convert.ToString(_db.Scalar("SELECT 後３ FROM 試合情報 WHERE 試合番号 = 1")))
            Assert.Equal(2L, Convert.ToInt64(_db.Scalar("SELECT 後攻チーム番号 FROM 試合情報 WHERE 試合番号 = 1")))
        End Using
    End Sub

    <Fact>
    Public Sub GameRegisteredThenUpdatedAndDeletedInOneScreen()
        Using form = OpenGame(5)
            ' Add mode: the game number is fixed.
            Assert.False(Find(Of FxTextBox)(form, "txt02").Enabled)
            EnterScores(form, {"1"}, {"2"})
            Find(Of FxButton)(form, "btnAdd").PerformClick()

            ' The same screen looks the game up again (update mode), updates it, then deletes it.
            LookUp(form, 5)
            TypeInto(Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd02"), 2, 2, "4")
            Find(Of FxButton)(form, "btnModify").PerformClick()
            Assert.Equal(4L, Convert.ToInt64(_db.Scalar("SELECT 先合計 FROM 試合情報 WHERE 試合番号 = 5")))

            LookUp(form, 5)
            Find(Of FxButton)(form, "btnDelete").PerformClick()
        End Using
        Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT COUNT(*) FROM 試合情報 WHERE 試合番号 = 5")))
    End Sub

    <Fact>
    Public Sub TiedGameHasNoWinner()
        Using form = OpenGame(2)
            EnterScores(form, {"2", "0"}, {"1", "1"})
            Find(Of FxButton)(form, "btnAdd").PerformClick()

            Assert.Equal(2L, Convert.ToInt64(_db.Scalar("SELECT 後合計 FROM 試合情報 WHERE 試合番号 = 2")))
            Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT 先攻勝ち FROM 試合情報 WHERE 試合番号 = 2")))
            Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT 後攻勝ち FROM 試合情報 WHERE 試合番号 = 2")))
        End Using
    End Sub

    <Fact>
    Public Sub ForfeitGivesSevenToNothingToTheWinner()
        Using form = OpenGame(3)
            EnterScores(form, {}, {})
            Find(Of FxButton)(form, "btn06").PerformClick()
            Find(Of FxButton)(form, "btnAdd").PerformClick()

            Assert.True(Shown("I0010"))
            Assert.Equal(0L, Convert.ToInt64(_db.Scalar("SELECT 先合計 FROM 試合情報 WHERE 試合番号 = 3")))
            Assert.Equal(7L, Convert.ToInt64(_db.Scalar("SELECT 後合計 FROM 試合情報 WHERE 試合番号 = 3")))
            Assert.Equal(1L, Convert.ToInt64(_db.Scalar("SELECT 後攻勝ち FROM 試合情報 WHERE 試合番号 = 3")))
            Assert.Equal("没収試合", Convert.ToString(_db.Scalar("SELECT コールド FROM 試合情報 WHERE 試合番号 = 3")))
        End Using
    End Sub

    <Fact>
    Public Sub SwapIsRefusedOnceTheGameHasRecords()
        _db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号) VALUES (4, '2024-05-01 00:00:00', 1, 2)")
        _db.Execute("INSERT INTO 速報(試合番号, 試合日, チーム番号, 先攻後攻, 区分, 選手名称) VALUES (4, '2024-05-01 00:00:00', 1, 0, '0', '山田')")
        Using form = OpenGame(4)
            Find(Of FxButton)(form, "btn04").PerformClick()

            Dim refusal = FxMessage.ShownMessages.Find(Function(m) DirectCast(m, FxMessage).Id = "E9039")
            Assert.NotNull(refusal)
            ' The teams stay where they were.
            Dim spd02 = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd02")
            Assert.Equal("1", spd02.Cells(2, 1).Value.ToString())
            Assert.Equal("2", spd02.Cells(3, 1).Value.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub BulletinWithPitcherAndCommentaryIsSaved()
        _db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号) VALUES (5, '2024-05-01 00:00:00', 1, 2)")
        Using form As New SoftBallScore.SBE006C(5)
            form.Show()
            ' 行追加 on 先攻の投手, then the player as SBP002 hands him back, marked 勝.
            Find(Of FxButton)(form, "btn01").PerformClick()
            Dim spd02 = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd02")
            spd02.Cells(1, 2).Value = "山田"
            spd02.Cells(1, 4).Value = "18"
            TypeInto(spd02, 1, 1, "1")
            Find(Of FxTextBox)(form, "txt01").Value = "投手戦を制す"
            Find(Of FxTextBox)(form, "txt02").Value = "山田が完投した。"
            Find(Of FxButton)(form, "btnAdd").PerformClick()

            Assert.False(Shown("E9011"))
            Assert.Equal("山田", Convert.ToString(_db.Scalar("SELECT 選手名称 FROM 速報 WHERE 試合番号 = 5 AND 区分 = '0'")))
            Assert.Equal("1", Convert.ToString(_db.Scalar("SELECT 勝敗投手 FROM 速報 WHERE 試合番号 = 5 AND 区分 = '0'")))
            Assert.Equal(1L, Convert.ToInt64(_db.Scalar("SELECT チーム番号 FROM 速報 WHERE 試合番号 = 5")))
            Assert.Equal("投手戦を制す", Convert.ToString(_db.Scalar("SELECT 戦評タイトル FROM 速報 WHERE 試合番号 = 5")))
            ' Saved, the screen switches to 更新.
            Assert.False(Find(Of FxButton)(form, "btnAdd").Enabled)
            Assert.True(Find(Of FxButton)(form, "btnModify").Enabled)

            ' 印刷 hands the bulletin report the saved game.
            Dim printed As String = Nothing
            NCCommonLib.AbsReportPreview.ShowHook = Sub(p) printed = p._cr.Name
            Try
                Find(Of FxButton)(form, "btnPrint").PerformClick()
            Finally
                NCCommonLib.AbsReportPreview.ShowHook = Nothing
            End Try
            Assert.Equal("SBR008Report", printed)
        End Using
    End Sub

    <Fact>
    Public Sub BattingOrderIsSavedAndReloadedForUpdate()
        _db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号, 球審) VALUES (6, '2024-05-01 00:00:00', 1, 2, '佐々木')")
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名) VALUES (1, '7', '佐藤')")
        ' Two umpires: the game's is not the last by name, and its reading goes with the order.
        _db.Execute("INSERT INTO 審判記録員(区分, 審判・記録員名, 仮名) VALUES (1, '佐々木', 'ササキ')")
        _db.Execute("INSERT INTO 審判記録員(区分, 審判・記録員名, 仮名) VALUES (1, '田中', 'タナカ')")
        Using form As New SoftBallScore.SBE006A(6)
            form.Show()
            Dim spd01 = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd01")
            spd01.Cells(0, "BACK_NO").Value = "18"
            spd01.Cells(0, "PLAYER_NM").Value = "山田"
            ' 読込 puts the team's other players among the reserves.
            Find(Of FxButton)(form, "btn02").PerformClick()
            Find(Of FxButton)(form, "btnAdd").PerformClick()
        End Using
        Assert.False(Shown("E9011"))
        Assert.Equal("山田", Convert.ToString(_db.Scalar("SELECT 先氏名１ FROM Ｔ打順表 WHERE 試合番号 = 6")))
        Assert.Equal("佐藤", Convert.ToString(_db.Scalar("SELECT 先氏名１１ FROM Ｔ打順表 WHERE 試合番号 = 6")))
        Assert.Equal("ササキ", Convert.ToString(_db.Scalar("SELECT 球審仮名 FROM Ｔ打順表 WHERE 試合番号 = 6")))

        ' Opened again, the screen shows the stored order, and 更新 keeps it.
        Using form As New SoftBallScore.SBE006A(6)
            form.Show()
            Dim spd01 = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, "spd01")
            Assert.Equal("山田", spd01.Cells(0, "PLAYER_NM").Value.ToString())
            Assert.True(Find(Of FxButton)(form, "btnModify").Enabled)
            Find(Of FxButton)(form, "btnModify").PerformClick()
        End Using
        Assert.False(Shown("E9012"))
        Assert.Equal("山田", Convert.ToString(_db.Scalar("SELECT 先氏名１ FROM Ｔ打順表 WHERE 試合番号 = 6")))
        Assert.Equal("佐藤", Convert.ToString(_db.Scalar("SELECT 先氏名１１ FROM Ｔ打順表 WHERE 試合番号 = 6")))
    End Sub

End Class
