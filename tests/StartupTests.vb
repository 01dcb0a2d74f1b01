''' <summary>The start: Login on a fresh data file, its upgrade steps and its mode choice.</summary>
Public Class StartupTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets a fresh data file, and the
    ''' program's connections point at it.
    ''' </summary>
    Private ReadOnly _db As New TestDatabase()

    Public Sub New()
        FxMessage.ShownMessages.Clear()
        ' Every message is answered OK so none blocks a test. Dispose sets the answer back to
        ' Nothing.
        FxMessage.TestAnswer = Function(m) DialogResult.OK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        _db.Dispose()
    End Sub

    Private Function ShownIds() As String()
        Return FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id).ToArray()
    End Function

    <Fact>
    Public Sub Login_RunsItsUpgradeStepsAndLoadsTheTeamList()
        ' The file is left without "リアルタイム成績種別" and without the "後失策" column. Login's upgrade
        ' steps must then recreate the table with 125 rows and add the column back.
        _db.Execute("INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤組'), (2, '白組');" &
                    "INSERT INTO 大会名 (大会名) VALUES ('春季大会');" &
                    "DROP TABLE リアルタイム成績種別;" &
                    "ALTER TABLE 速報 DROP COLUMN 後失策")
        Using login As New Login()
            login.Show()
            ' DoEvents processes pending messages, so work done when Login is shown has run before
            ' the checks.
            Application.DoEvents()
            Assert.Equal(125L, _db.Scalar("SELECT COUNT(*) FROM リアルタイム成績種別"))
            Assert.Equal(1L, _db.Scalar("SELECT COUNT(*) FROM pragma_table_info('速報') WHERE name = '後失策'"))
            Assert.Equal(2, login.cmb01.Items.Count)
            Assert.True(login.rbt02.Visible)
            Assert.Equal("春季大会", login.txt01.Value)
        End Using
        Assert.Empty(FxMessage.ShownMessages)
    End Sub

    <Fact>
    Public Sub Login_RefusesNoModeAndOwnTeamWithoutTeam()
        _db.Execute("INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤組')")
        Using login As New Login()
            login.Show()
            Application.DoEvents()
            ' With no mode checked the click gives E0104. Own-team mode with no team selected then
            ' gives E0068. The array order is the order shown, and Login stays open after both
            ' refusals.
            login.rbt01.Checked = False
            login.rbt02.Checked = False
            login.btn01.PerformClick()
            login.rbt02.Checked = True
            login.cmb01.SelectedIndex = -1
            login.btn01.PerformClick()
            Assert.Equal({"E0104", "E0068"}, ShownIds())
            Assert.True(login.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Login_OwnTeamModeIsSavedAndOpensTheMenu()
        _db.Execute("INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤組'), (2, '白組')")
        Dim menuShown As Boolean = False
        ' The menu is closed from Application.Idle, so the click can return even if the menu runs
        ' its own message loop. menuShown records whether it was visible at that moment.
        Dim closeMenu As EventHandler =
            Sub(s, e)
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is ScoreMenu Then
                        menuShown = f.Visible
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        AddHandler Application.Idle, closeMenu
        Try
            Using login As New Login()
                login.Show()
                Application.DoEvents()
                login.rbt02.Checked = True
                login.cmb01.SelectedIndex = 1
                login.btn01.PerformClick()
            End Using
        Finally
            ' Application.Idle is shared, so the handler is removed even if the click throws.
            ' Otherwise it would close menus in later tests.
            RemoveHandler Application.Idle, closeMenu
        End Try
        Assert.True(menuShown)
        ' The settings are reloaded from the file, so the checks see what Login saved, not what is
        ' in memory. Index 1 is the second team, number 2, "白組".
        NCCommonLib.AppSettings.LoadFromXmlFile()
        Assert.Equal("1", NCCommonLib.AppSettings.Instance.ProcessMode)
        Assert.Equal("2", NCCommonLib.AppSettings.Instance.MyTeam)
        Assert.Equal("白組", NCCommonLib.AppSettings.Instance.MyTeamNM)
        ' The settings file is shared by all tests, so the saved mode and team are reset and
        ' written back.
        With NCCommonLib.AppSettings.Instance
            .ProcessMode = "0"
            .MyTeam = "0"
            .MyTeamNM = ""
        End With
        NCCommonLib.AppSettings.SaveToXmlFile()
    End Sub

End Class
