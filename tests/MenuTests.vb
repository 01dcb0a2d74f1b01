''' <summary>The main menu ScoreMenu: its panels and counts, the regulation numbers and the new-records update.</summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own
    ''' TestDatabase, which Dispose releases.
    ''' </summary>
    Private ReadOnly _db As New TestDatabase()

    Public Sub New()
        ' ShownMessages is shared through the FxMessage class, so it is cleared here; otherwise
        ' the id assertions would also see messages from earlier tests.
        FxMessage.ShownMessages.Clear()
        ' Every message is answered OK, so each confirmation the menu asks goes ahead without a
        ' dialog waiting for a user.
        FxMessage.TestAnswer = Function(m) DialogResult.OK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The shared answer hook is reset so it doesn't carry over past this test.
        FxMessage.TestAnswer = Nothing
        _db.Dispose()
    End Sub

    Private Shared Function OpenMenu() As ScoreMenu
        Dim menu As New ScoreMenu()
        menu.Show()
        ' Lets the messages queued by Show run, so the menu's handlers for being shown have run
        ' before the test reads its labels.
        Application.DoEvents()
        Return menu
    End Function

    ''' <summary>
    ''' Depth-first search that checks a node before its children and returns the first node whose
    ''' Text matches, or Nothing when no node in the tree matches.
    ''' </summary>
    Private Shared Function FindNode(nodes As TreeNodeCollection, text As String) As TreeNode
        For Each node As TreeNode In nodes
            If node.Text = text Then Return node
            Dim found As TreeNode = FindNode(node.Nodes, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub TreeNodesShowTheirPanelsAndHomeShowsTheCounts()
        ' One tournament and two teams, so the menu should show the name and a team count of 2.
        _db.Execute("INSERT INTO 大会名 (大会名) VALUES ('春季大会');" &
                    "INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤組'), (2, '白組')")
        Using menu As ScoreMenu = OpenMenu()
            Assert.Equal("春季大会", menu.lblTaikaimei.Text)
            Assert.Equal("2", menu.lblteamsu.Text)
            Dim panels As Control() = {menu.FxPanelTOP, menu.PanelREADY, menu.PanelGAME, menu.pnlResult, menu.FXPanelKiroku, menu.PanelDATA}
            Dim nodes As String() = {"大会準備", "試合成績", "大会結果報告書", "新記録編集/印刷", "データ操作", "HOME"}
            ' shown(i) is the index in panels of the one panel expected visible after nodes(i) is
            ' selected; for example "HOME" maps to 0, FxPanelTOP.
            Dim shown As Integer() = {1, 2, 3, 4, 5, 0}
            For i As Integer = 0 To nodes.Length - 1
                menu.TreeView1.SelectedNode = FindNode(menu.TreeView1.Nodes, nodes(i))
                Application.DoEvents()
                For p As Integer = 0 To panels.Length - 1
                    ' p = shown(i) is True for exactly one panel, so each selection must show that
                    ' panel and hide the other five.
                    Assert.Equal(p = shown(i), panels(p).Visible)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RegulationNumbersFollowTheGamesAndTheLeagueRule()
        _db.Execute("INSERT INTO 大会名 (大会名, 日本リーグ) VALUES ('春季大会', '０')")
        ' Each pair holds a 日本リーグ value and the txnDaseki value it should produce: '０' gives 24
        ' and '１' gives 21. txnTokyu is expected to be 23 for both.
        For Each expected As String() In {New String() {"０", "24"}, New String() {"１", "21"}}
            _db.Execute("UPDATE 大会名 SET 日本リーグ = '" & expected(0) & "'")
            ' A new menu is opened on each pass so that it reads the 日本リーグ value just written.
            Using menu As ScoreMenu = OpenMenu()
                menu.TreeView1.SelectedNode = FindNode(menu.TreeView1.Nodes, "大会結果報告書")
                Application.DoEvents()
                menu.txnShiai.Value = "10"
                ' The Verified handler is invoked by name with the game count of 10, because
                ' setting Value alone doesn't run it.
                TestDatabase.CallFriend(menu, "txnShiai_Verified", menu.txnShiai, EventArgs.Empty)
                Assert.Equal(expected(1), menu.txnDaseki.Value)
                Assert.Equal("23", menu.txnTokyu.Value)
            End Using
        Next
    End Sub

    ' 記録更新 copies this tournament's records into the new records and keeps the best per item:
    ' the larger number for most items, the smaller for 105, every row of 200.
    <Fact>
    Public Sub RecordsUpdateKeepsTheBestRecordPerItem()
        ' Worked case: for 310, 3 is replaced by 5; for 105, 4 is kept over 6; for 200, the two
        ' rows are both kept.
        _db.Execute("INSERT INTO Ｔ記録新 (区分, 項目ＩＤ, 項目, 記録表示, 試合番号) VALUES " &
                    "(1, 310, '最多安打', '3', 1), (1, 105, '最少失点', '4', 1), (2, 200, '完全試合', '', 1);" &
                    "INSERT INTO Ｔ記録今回 (区分, 項目ＩＤ, 項目, 記録表示, 試合番号) VALUES " &
                    "(1, 310, '最多安打', '5', 7), (1, 105, '最少失点', '6', 7), (2, 200, '完全試合', '', 7)")
        Using menu As ScoreMenu = OpenMenu()
            menu.TreeView1.SelectedNode = FindNode(menu.TreeView1.Nodes, "新記録編集/印刷")
            Application.DoEvents()
            menu.btn1003.PerformClick()
        End Using
        Assert.Contains("I1012", FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id))
        ' group_concat returns "5" only when a single row is left; if both rows were left it would
        ' return "3,5".
        Assert.Equal("5", _db.Scalar("SELECT group_concat(記録表示) FROM Ｔ記録新 WHERE 項目ＩＤ = 310"))
        Assert.Equal("4", _db.Scalar("SELECT group_concat(記録表示) FROM Ｔ記録新 WHERE 項目ＩＤ = 105"))
        Assert.Equal(2L, _db.Scalar("SELECT COUNT(*) FROM Ｔ記録新 WHERE 項目ＩＤ = 200"))
    End Sub

    ' With nothing to update, 記録更新 shows E0108 and leaves the data file free: this tournament's records
    ' can then be stored and 記録更新 takes them in the same run.
    <Fact>
    Public Sub NothingToUpdateLeavesTheDataFileFreeForTheNextUpdate()
        Using menu As ScoreMenu = OpenMenu()
            menu.TreeView1.SelectedNode = FindNode(menu.TreeView1.Nodes, "新記録編集/印刷")
            Application.DoEvents()
            ' Ｔ記録今回 is still empty, so this first update is the one expected to end in E0108.
            menu.btn1003.PerformClick()
            ' The row is written through the test's own connection while the menu stays open, so
            ' the second click must find it.
            _db.Execute("INSERT INTO Ｔ記録今回 (区分, 項目ＩＤ, 項目, 記録表示, 試合番号) VALUES (1, 310, '最多安打', '5', 7)")
            menu.btn1003.PerformClick()
        End Using
        ' Each 記録更新 asks Q1017 first. The first one then ends with E0108, and the second ends with
        ' I1012.
        Assert.Equal({"Q1017", "E0108", "Q1017", "I1012"}, FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id).ToArray())
        Assert.Equal("5", _db.Scalar("SELECT group_concat(記録表示) FROM Ｔ記録新 WHERE 項目ＩＤ = 310"))
    End Sub

    ' 読込実行 before a file is chosen asks for one and reads nothing.
    <Fact>
    Public Sub ReadingWithoutAChosenFileAsksForOne()
        Using menu As ScoreMenu = OpenMenu()
            menu.TreeView1.SelectedNode = FindNode(menu.TreeView1.Nodes, "新記録編集/印刷")
            Application.DoEvents()
            menu.btn1007.PerformClick()
        End Using
        ' E9101 is the only message shown, so nothing is read and nothing is confirmed.
        Assert.Equal({"E9101"}, FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id).ToArray())
    End Sub

    ' 読込実行 reads this tournament's records of another data file (picked with 読込元ファイル選択, which sets
    ' the file's connection) into the new records; a file of the old format, without 記録１, is refused.
    <Fact>
    Public Sub RecordsOfAnotherDataFileAreReadIntoTheNewRecords()
        ' other has 記録１; oldFormat rebuilds Ｔ記録今回 with untyped columns and without 記録１.
        Using other As New TestDatabase(), oldFormat As New TestDatabase()
            other.Execute("INSERT INTO Ｔ記録今回 (区分, 項目ＩＤ, 項目, 記録表示, 試合番号, 記録１) VALUES (1, 310, '最多安打', '6', 3, '6')")
            oldFormat.Execute("DROP TABLE Ｔ記録今回;" &
                              "CREATE TABLE Ｔ記録今回 (区分, 項目ＩＤ, 項目, 記録表示, 試合番号, チーム名１, チーム名２, 先合計, 後合計, イニング, 年度, 記録２)")
            ' The program's connections go to this test's main data file, so the records that are
            ' read land in _db.
            NC.Fx.Data.FxConnectionFactory.DataFileOverride = _db.DataFile
            For Each file As TestDatabase In {other, oldFormat}
                Using menu As ScoreMenu = OpenMenu()
                    menu.TreeView1.SelectedNode = FindNode(menu.TreeView1.Nodes, "新記録編集/印刷")
                    Application.DoEvents()
                    Dim service As New SBR016Service()
                    ' The source file is given to the service as an OleDb connection, as 読込元ファイル選択
                    ' would do.
                    service.CnOLD = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file.DataFile)
                    ' The private _SBR016Service field is replaced through reflection, so 読込実行
                    ' uses this service instead of one set up through the file dialog.
                    GetType(ScoreMenu).GetField("_SBR016Service", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(menu, service)
                    ' With lbl1004 holding a path, 読込実行 goes past the check that raised E9101 in
                    ' the test above.
                    menu.lbl1004.Text = file.DataFile
                    menu.btn1007.PerformClick()
                End Using
            Next
        End Using
        ' other gives I1012 and oldFormat gives E9011, with no other message in between.
        Assert.Equal({"I1012", "E9011"}, FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id).ToArray())
        ' Only the 6 from other is present, so the refused old-format file added nothing.
        Assert.Equal("6", _db.Scalar("SELECT group_concat(記録表示) FROM Ｔ記録新 WHERE 項目ＩＤ = 310"))
    End Sub

End Class
