' 記録の入力 (SBE006B) driven through its screen as the program joins it: the team is chosen, the
' batting and pitching rows typed in and saved as 選手成績 rows; 総合チェック refuses records whose putouts
' don't match the innings pitched; 打順表の読込み copies the saved batting order into the batting grid.
Public Class RecordEntryTests
    Implements IDisposable

    Private ReadOnly _db As New TestDatabase()

    Public Sub New()
        FxMessage.ShownMessages.Clear()
        FxMessage.TestAnswer = Function(m) DialogResult.OK
        _db.Execute("INSERT INTO 大会名(大会名, タイブレーク) VALUES ('春季大会', 8)")
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (1, 'Ａチーム')")
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (2, 'Ｂチーム')")
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名, 打方, 通算成績番号) VALUES (1, '18', '山田', 'R', '101')")
        _db.Execute("INSERT INTO 選手(チーム番号, 背番号, 選手名, 打方, 通算成績番号) VALUES (1, '7', '田中', 'L', '102')")
        _db.Execute("INSERT INTO 試合情報(試合番号, 試合日, 先攻チーム番号, 後攻チーム番号, 先１, 後１, 先合計, 後合計, 試合タイブレーカー) " &
                    "VALUES (1, '2024-05-01 00:00:00', 1, 2, '1', '0', 1, 0, 8)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        _db.Dispose()
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Shown(id As String) As FxMessage
        Return DirectCast(FxMessage.ShownMessages.Find(Function(m) DirectCast(m, FxMessage).Id = id), FxMessage)
    End Function

    ''' <summary>SBE006B for game 1 with the team of the given index chosen (0 = 先攻, 1 = 後攻): the record grids open.</summary>
    Private Shared Function OpenRecords(teamIndex As Integer) As SoftBallScore.SBE006B
        Dim form As New SoftBallScore.SBE006B(1)
        form.Show()
        Find(Of FxComboBox)(form, "cmb01").SelectedIndex = teamIndex
        Return form
    End Function

    Private Shared Function Grid(form As Form, name As String) As NC.Fx.Windows.Forms.FxSpread.FxSpread
        Return Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(form, name)
    End Function

    <Fact>
    Public Sub BattingAndPitchingRowsAreSavedAsPlayerRecords()
        Using form = OpenRecords(0)
            Dim spd03 = Grid(form, "spd03")
            spd03.Cells(0, "COL9").Value = "山田"
            spd03.Cells(0, "COL10").Value = "18"
            spd03.Cells(0, "COL5").Value = "1"
            spd03.Cells(0, "COL11").Value = "4"
            spd03.Cells(0, "COL12").Value = "3"
            spd03.Cells(0, "COL13").Value = "2"
            spd03.Cells(0, "COL14").Value = "1"
            Find(Of FxButton)(form, "btn01").PerformClick()
            spd03.Cells(1, "COL9").Value = "田中"
            spd03.Cells(1, "COL10").Value = "7"
            spd03.Cells(1, "COL2").Value = "3"
            Find(Of FxButton)(form, "btn03").PerformClick()

            ' 登録 goes back to the team choice: the 後攻 team's pitcher on the pitching tab (Q1021 answered OK).
            Find(Of FxComboBox)(form, "cmb01").SelectedIndex = 1
            Find(Of TabControl)(form, "tab01").SelectedIndex = 1
            Dim spd04 = Grid(form, "spd04")
            spd04.Cells(0, "COL2").Value = "11"
            spd04.Cells(0, "COL3").Value = "佐藤"
            spd04.Cells(0, "COL4").Value = "3"
            spd04.Cells(0, "COL5").Value = "0"
            spd04.Cells(0, "COL22").Value = "1"
            Find(Of FxButton)(form, "btn09").PerformClick()

            Assert.Null(Shown("E9011"))
            Assert.Equal(2L, Convert.ToInt64(_db.Scalar("SELECT COUNT(*) FROM 選手成績 WHERE 試合番号 = 1 AND チーム番号 = 1 AND 区分 = 1")))
            Assert.Equal(4L, Convert.ToInt64(_db.Scalar("SELECT 打席数 FROM 選手成績 WHERE 区分 = 1 AND 背番号 = '18'")))
            Assert.Equal(2L, Convert.ToInt64(_db.Scalar("SELECT 安打 FROM 選手成績 WHERE 区分 = 1 AND 背番号 = '18'")))
            Assert.Equal(3L, Convert.ToInt64(_db.Scalar("SELECT 刺殺 FROM 選手成績 WHERE 区分 = 1 AND 背番号 = '7'")))
            ' The pitching row keeps its innings in 補殺 and its loss in 二塁打.
            Assert.Equal(3L, Convert.ToInt64(_db.Scalar("SELECT 補殺 FROM 選手成績 WHERE 区分 = 2 AND チーム番号 = 2 AND 背番号 = '11'")))
            Assert.Equal(1L, Convert.ToInt64(_db.Scalar("SELECT 二塁打 FROM 選手成績 WHERE 区分 = 2 AND チーム番号 = 2 AND 背番号 = '11'")))
            ' 合計: the batting totals of the saved team.
            Dim spd01 = Grid(form, "spd01")
            Assert.Equal("4", spd01.Cells(2, 2).Value.ToString())
            Assert.Equal("3", spd01.Cells(2, 1).Value.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub CheckRefusesPutoutsThatDoNotMatchTheInningsPitched()
        ' Both teams' batting and pitching saved; 先攻 made 5 putouts in 1 inning (3 expected).
        For Each sql As String In {
                "INSERT INTO 選手成績(試合番号, チーム番号, 区分, 背番号, 刺殺, 打席数, 得点) VALUES (1, 1, 1, '18', 5, 3, 1)",
                "INSERT INTO 選手成績(試合番号, チーム番号, 区分, 背番号, 補殺, 刺殺, 三塁打) VALUES (1, 1, 2, '18', 1, 0, 1)",
                "INSERT INTO 選手成績(試合番号, チーム番号, 区分, 背番号, 刺殺, 打席数) VALUES (1, 2, 1, '1', 3, 3)",
                "INSERT INTO 選手成績(試合番号, チーム番号, 区分, 背番号, 補殺, 刺殺, 二塁打) VALUES (1, 2, 2, '1', 1, 0, 1)"}
            _db.Execute(sql)
        Next
        Using form As New SoftBallScore.SBE006B(1)
            form.Show()
            ' 総合チェック (the チェック buttons of the tabs are hidden) shows the refusal and marks the game.
            Find(Of FxButton)(form, "btn13").PerformClick()

            Dim refusal = Shown("E9101")
            Assert.NotNull(refusal)
            Assert.Contains("先攻チーム: 刺殺数", refusal.Text)
            Assert.Equal("Ｘ", Convert.ToString(_db.Scalar("SELECT チェック FROM 試合情報 WHERE 試合番号 = 1")))

            ' With no win or loss entered either, the refusal still stands over the no-winner warning.
            _db.Execute("UPDATE 選手成績 SET 三塁打 = 0, 二塁打 = 0")
            FxMessage.ShownMessages.Clear()
            Find(Of FxButton)(form, "btn13").PerformClick()
            Assert.NotNull(Shown("E9101"))
            Assert.Equal("Ｘ", Convert.ToString(_db.Scalar("SELECT チェック FROM 試合情報 WHERE 試合番号 = 1")))
        End Using
    End Sub

    <Fact>
    Public Sub BattingOrderIsCopiedIntoTheBattingGrid()
        _db.Execute("INSERT INTO Ｔ打順表(試合番号, 日付, 先攻チーム番号, 後攻チーム番号, 先氏名１, 先背番号１, 先位置１, 先氏名２, 先背番号２, 先位置２) " &
                    "VALUES (1, '2024-05-01 00:00:00', 1, 2, '山田', '18', '1', '田中', '7', '6')")
        _db.Execute("INSERT INTO Ｔ打順表_SUB(試合番号, 日付) VALUES (1, '2024-05-01 00:00:00')")
        Using form = OpenRecords(0)
            Find(Of FxButton)(form, "btnInputDajun").PerformClick()

            Dim spd03 = Grid(form, "spd03")
            Assert.Equal(2, spd03.RecordCount)
            Assert.Equal("山田", spd03.Cells(0, "COL9").Value.ToString())
            Assert.Equal("18", spd03.Cells(0, "COL10").Value.ToString())
            Assert.Equal("6", spd03.Cells(1, "COL5").Value.ToString())
            Assert.Equal("1", spd03.Cells(1, "COL29").Value.ToString())
        End Using
    End Sub

End Class
