' The team (SBE004) and player (SBE005) screens driven through their screens as the program joins them.
Public Class TeamPlayerTests
    Implements IDisposable

    ''' <summary>
    ''' A Guid in the name gives each test instance its own file. It is opened through SQLite
    ''' despite the ".mdb" extension.
    ''' </summary>
    Private ReadOnly _dataFile As String

    Public Sub New()
        _dataFile = Path.Combine(Path.GetTempPath(), "teamplayer_" & Guid.NewGuid().ToString("N") & ".mdb")
        Using cn As New SqliteConnection("Data Source=" & _dataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                ' The whole schema script is run as one command on the new file before the
                ' program's connections are pointed at it.
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' Dispose resets the override and clears the connection pools before File.Delete, so no
        ' pooled connection still holds the file.
        FxConnectionFactory.DataFileOverride = _dataFile
        FxMessage.ShownMessages.Clear()
        FxMessage.TestAnswer = Function(m) DialogResult.OK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        FxConnectionFactory.DataFileOverride = Nothing
        SqliteConnection.ClearAllPools()
        File.Delete(_dataFile)
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' A new connection is opened on each call. The INSERTs in the tests also go through here and
    ''' ignore the result.
    ''' </summary>
    Private Function Scalar(sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & _dataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The boxes are filled and the add button clicked, so the screen's own checks and saving run
    ''' as they do for a user.
    ''' </summary>
    Private Shared Sub AddTeam(form As Form, teamNo As String, teamNm As String)
        Find(Of FxTextBox)(form, "txt01").Value = teamNo
        Find(Of FxTextBox)(form, "txt02").Value = teamNm
        Find(Of FxButton)(form, "btnAdd").PerformClick()
    End Sub

    Private Shared Sub AddPlayer(form As Form, backNo As String, playerNm As String, totalNo As String)
        Find(Of FxTextBox)(form, "txt01").Value = backNo
        Find(Of FxTextBox)(form, "txt02").Value = playerNm
        Find(Of FxTextBox)(form, "txt04").Value = totalNo
        Find(Of FxButton)(form, "btnAdd").PerformClick()
    End Sub

    <Fact>
    Public Sub TeamNumberChangeIsCarriedIntoItsPlayers()
        Using teams As New SoftBallScore.SBE004()
            teams.Show()
            AddTeam(teams, "5", "Ａチーム")
            Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM チーム WHERE チーム番号 = 5")))

            ' SBE005 is built with the team number and name, so both players are added under team
            ' 5.
            Using players As New SoftBallScore.SBE005("5", "Ａチーム")
                players.Show()
                AddPlayer(players, "10", "山田", "101")
                AddPlayer(players, "11", "田中", "102")
            End Using
            Assert.Equal(2L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM 選手 WHERE チーム番号 = 5")))

            Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(teams, "spd01")
            ' Row 1 is the only team, 5. After the screens close, the checks show the players
            ' moved from team 5 to team 7 with it.
            spd.Select(1, 1)
            Find(Of FxTextBox)(teams, "txt01").Value = "7"
            Find(Of FxButton)(teams, "btnModify").PerformClick()
        End Using

        Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM チーム WHERE チーム番号 = 5")))
        Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM チーム WHERE チーム番号 = 7")))
        Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM 選手 WHERE チーム番号 = 5")))
        Assert.Equal(2L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM 選手 WHERE チーム番号 = 7")))
    End Sub

    <Fact>
    Public Sub PlayerWithGameRecordsIsNotDeleted()
        Using teams As New SoftBallScore.SBE004()
            teams.Show()
            AddTeam(teams, "3", "Ｂチーム")
        End Using
        Using players As New SoftBallScore.SBE005("3", "Ｂチーム")
            players.Show()
            AddPlayer(players, "8", "佐藤", "201")
        End Using
        ' A game record for back number 8 is inserted directly. Deleting that player must then
        ' show E9045 and leave the player in place.
        Scalar("INSERT INTO 選手成績(区分, チーム番号, 試合番号, 試合日, 背番号) VALUES (1, 3, 1, '2024/05/01', '8')")

        ' Messages from the adds are cleared, so the check sees only what the delete produced.
        FxMessage.ShownMessages.Clear()
        Using players As New SoftBallScore.SBE005("3", "Ｂチーム")
            players.Show()
            Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(players, "spd01").Select(1, 1)
            Find(Of FxButton)(players, "btnDelete").PerformClick()
        End Using

        Assert.Contains(FxMessage.ShownMessages, Function(m) DirectCast(m, FxMessage).Id = "E9045")
        Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM 選手 WHERE チーム番号 = 3 AND 背番号 = '8'")))
    End Sub

    <Fact>
    Public Sub BackNumberBoxesTakeDigitsAndKanaOpensEmpty()
        Scalar("INSERT INTO チーム(チーム番号, チーム名) VALUES (4, 'Ｃチーム')")
        Using players As New SoftBallScore.SBE005("4", "Ｃチーム")
            players.Show()
            ' OnKeyPress is protected on Control, so it is invoked by reflection. Handled staying
            ' False means the box accepts the digit, and the box name labels a failure.
            Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each box In {"txt01", "txt04"}
                Dim typed As New KeyPressEventArgs("1"c)
                onKeyPress.Invoke(Find(Of FxTextBox)(players, box), {typed})
                Assert.False(typed.Handled, box)
            Next
            ' The kana box opens empty. The player is added without it, and ifnull maps a null or
            ' empty value to "".
            Assert.Equal("", Find(Of FxTextBox)(players, "txt03").Value)
            AddPlayer(players, "11", "高橋", "301")
        End Using
        Assert.Equal("", Convert.ToString(Scalar("SELECT ifnull(仮名, '') FROM 選手 WHERE チーム番号 = 4 AND 背番号 = '11'")))
    End Sub

    <Fact>
    Public Sub RenamingPlayer0WritesHistoryForPlayer0Only()
        Scalar("INSERT INTO チーム(チーム番号, チーム名) VALUES (4, 'Ｃチーム')")
        Using players As New SoftBallScore.SBE005("4", "Ｃチーム")
            players.Show()
            ' "0" and "00" are stored as distinct back numbers. Both get game records below, so a
            ' history row written for either would show.
            AddPlayer(players, "0", "山田", "101")
            AddPlayer(players, "00", "田中", "102")
        End Using
        Scalar("INSERT INTO 試合情報(試合番号, 先攻チーム番号) VALUES (1, 4)")
        Scalar("INSERT INTO 選手成績(区分, チーム番号, 試合番号, 試合日, 背番号) VALUES (1, 4, 1, '2024/05/01', '0'), (1, 4, 1, '2024/05/01', '00')")

        Using players As New SoftBallScore.SBE005("4", "Ｃチーム")
            players.Show()
            Find(Of NC.Fx.Windows.Forms.FxSpread.FxSpread)(players, "spd01").Select(1, 1)
            Find(Of FxTextBox)(players, "txt01").Value = "0"
            Find(Of FxTextBox)(players, "txt02").Value = "山田一郎"
            Find(Of FxTextBox)(players, "txt04").Value = "101"
            Find(Of FxButton)(players, "btnModify").PerformClick()
        End Using
        ' group_concat joins every history row with ' ; '. A single segment for "0" therefore
        ' proves no row was written for "00".
        Assert.Equal("0:山田>山田一郎", Convert.ToString(Scalar("SELECT group_concat(前背番号 || ':' || 前選手名 || '>' || 後選手名, ' ; ') FROM 通算成績履歴")))
    End Sub

End Class
