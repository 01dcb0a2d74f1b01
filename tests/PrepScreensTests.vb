' The tournament (SBE001), venues (SBE002), officials (SBE003), prefectures (SBE008) and rounds (SBE009)
' screens driven through their screens as the program joins them, then the screens' refusals.
Public Class PrepScreensTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh TestDatabase for each test instance, disposed in Dispose.
    ''' </summary>
    Private ReadOnly _db As New TestDatabase()

    Public Sub New()
        ' The message list is shared, so it is cleared to keep the ShownIds assertions limited to
        ' this test.
        FxMessage.ShownMessages.Clear()
        ' Confirmations are answered OK unless a test swaps in another answer, as the venue test
        ' does for Q0004.
        FxMessage.TestAnswer = Function(m) DialogResult.OK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        ' Pooled SQLite connections are cleared before disposal, so no pooled connection left by
        ' the screens keeps the data file open.
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        _db.Dispose()
    End Sub

    ''' <summary>
    ''' Searches every nested control and takes the first one with the name. It throws if no control
    ''' has that name, and DirectCast throws if the control isn't a T.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Click(form As Form, name As String)
        Find(Of FxButton)(form, name).PerformClick()
    End Sub

    ''' <summary>Presses a function key on the screen as its KeyDown handler receives it.</summary>
    Private Shared Sub Press(form As Form, key As Keys)
        ' The handler name comes from form.Name, so a form named SBE002 has its SBE002_KeyDown
        ' handler invoked with that key.
        TestDatabase.CallFriend(form, form.Name & "_KeyDown", form, New KeyEventArgs(key))
    End Sub

    Private Shared Sub SetText(form As Form, name As String, value As String)
        Find(Of FxTextBox)(form, name).Value = value
    End Sub

    ''' <summary>The grid's listed values of one column, record by record.</summary>
    Private Shared Function Listed(form As Form, column As Integer) As String()
        Dim spd As FxSpread = Find(Of FxSpread)(form, "spd01")
        Dim values As New List(Of String)
        ' Row 0 is skipped and records are read from row 1 onward, so element k of the result is
        ' grid row k + 1; the "+ 1" in the officials test relies on this.
        For r As Integer = 1 To spd.Rows.Count - 1
            values.Add(spd.Cells(r, column).Text)
        Next
        Return values.ToArray()
    End Function

    ''' <summary>Clicks a record of the grid as the mouse does: the record is selected and CellClick raised.</summary>
    Private Shared Sub SelectRow(form As Form, row As Integer)
        Dim spd As FxSpread = Find(Of FxSpread)(form, "spd01")
        ' The row is selected first, so the CellClick handler reads the selected record.
        spd.Select(row, 1)
        Dim grid As DataGridView = spd.Controls.OfType(Of DataGridView)().First()
        ' OnCellClick is protected on DataGridView, so it is reached through reflection with
        ' NonPublic and Instance binding flags.
        Dim onClick = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onClick.Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    Private Shared Function ShownIds() As String()
        Return FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id).ToArray()
    End Function

    Private Function Rows(sql As String) As String()
        Dim result As New List(Of String)
        ' A separate connection to the data file reads what the screens actually stored, apart
        ' from their own connections.
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & _db.DataFile & ";Version=3;")
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        ' Each row becomes its fields joined by "/", for example
                        ' "県営第二球場/1/Prefectural Stadium"; a null field becomes an empty string.
                        result.Add(String.Join("/", Enumerable.Range(0, r.FieldCount).Select(Function(i) r(i).ToString())))
                    End While
                End Using
            End Using
        End Using
        Return result.ToArray()
    End Function

    Private Shared Sub FillTournament(form As Form, name As String)
        SetText(form, "txt20", "2024")
        SetText(form, "txt01", name)
        Find(Of FxComboBox)(form, "cmb01").SelectedIndex = 1
        SetText(form, "txt03", "9")
        ' btn01_Click is invoked by name after the year, name, cmb01 choice and a game count of 9
        ' are filled in.
        TestDatabase.CallFriend(form, "btn01_Click", form, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TournamentRegisteredInSBE001ShowsOnTheMenu()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            FillTournament(f, "春季大会")
            Click(f, "btnAdd")
        End Using
        ' The save asks Q0001 and then reports I0001.
        Assert.Equal({"Q0001", "I0001"}, ShownIds())

        Dim reopened As Boolean = False
        ' Runs each time the application goes idle. If a visible SBE001 is open, it records
        ' whether that form shows the saved tournament name and then closes it.
        Dim closeSBE001 As EventHandler =
            Sub(s, e)
                ' OpenForms is copied with ToList because closing a form changes the collection
                ' while it is being enumerated.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If TypeOf f Is SoftBallScore.SBE001 AndAlso f.Visible Then
                        reopened = (Find(Of FxTextBox)(f, "txt01").Value = "春季大会")
                        f.Close()
                    End If
                Next
            End Sub
        AddHandler Application.Idle, closeSBE001
        Try
            Using menu As New SoftBallScore.ScoreMenu()
                TestDatabase.CallFriend(menu, "btn01_Click", menu, EventArgs.Empty)
                Assert.True(reopened)
                Assert.Equal("春季大会", menu.lblTaikaimei.Text)
                ' With 9 games, the menu shows 19 and 21 in the two labels that follow.
                Assert.Equal("9", menu.lblkiteisiaisu.Text)
                Assert.Equal("19", menu.lblkiteidasekisu.Text)
                Assert.Equal("21", menu.lblkiteiininng.Text)
            End Using
        Finally
            ' The Idle handler is removed in Finally so it can't act on forms in later tests.
            RemoveHandler Application.Idle, closeSBE001
        End Try
    End Sub

    <Fact>
    Public Sub TournamentIsUpdatedByF10AndF9StaysOff()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            FillTournament(f, "春季大会")
            Press(f, Keys.F9)
        End Using
        ' Clearing the list here limits the last assertion to what the second screen shows.
        FxMessage.ShownMessages.Clear()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            Assert.Equal("春季大会", Find(Of FxTextBox)(f, "txt01").Value)
            ' The tournament already exists, so the reopened screen turns off 登録 and only F10 can
            ' save.
            Assert.False(Find(Of FxButton)(f, "btnAdd").Enabled)
            SetText(f, "txt01", "秋季大会")
            Press(f, Keys.F10)
            ' Add is off, so this F9 asks nothing and writes nothing: the table keeps a single
            ' renamed row, and only Q0002 and I0001 appear.
            Press(f, Keys.F9)
        End Using
        Assert.Equal({"秋季大会/9/19"}, Rows("SELECT 大会名, 試合数, 規定打席 FROM 大会名"))
        Assert.Equal({"Q0002", "I0001"}, ShownIds())
    End Sub

    <Fact>
    Public Sub QuickClickLeavingGameCountKeepsNoMouseCaptureSoOneF9ClickRegisters()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            FillTournament(f, "春季大会")
            Dim txt07 As FxTextBox = Find(Of FxTextBox)(f, "txt07")
            Find(Of FxTextBox)(f, "txt03").Focus()
            ' A quick click into 大会期間: its release waits in the queue while the press leaves 規定試合数,
            ' whose LostFocus calculation pumps messages.
            txt07.BeginInvoke(Sub() TestDatabase.CallFriend(txt07, "WndProc", Message.Create(txt07.Handle, &H202, IntPtr.Zero, IntPtr.Zero)))
            ' &H201 with wParam 1 is the left-button press, sent straight through WndProc. The
            ' matching release was posted ahead with BeginInvoke, so it runs only when messages
            ' are pumped.
            TestDatabase.CallFriend(txt07, "WndProc", Message.Create(txt07.Handle, &H201, New IntPtr(1), IntPtr.Zero))
            ' The press must not leave the text box holding the mouse capture once the pumped
            ' release has been handled.
            Assert.False(txt07.Capture)
            Click(f, "btnAdd")
        End Using
        ' One click on 登録 has to produce exactly one confirmation and one completion message.
        Assert.Equal({"Q0001", "I0001"}, ShownIds())
    End Sub

    <Fact>
    Public Sub VenuesAreAddedListedUpdatedAndDeleted()
        Using f As New SoftBallScore.SBE002()
            f.Show()
            SetText(f, "txt01", "県営球場")
            SetText(f, "txt02", "Prefectural Stadium")
            Click(f, "btnAdd")
            SetText(f, "txt01", "市民球場")
            Press(f, Keys.F9)
            ' The venue added second by F9 is listed before the first one.
            Assert.Equal({"市民球場", "県営球場"}, Listed(f, 1))

            ' Row 2 is 県営球場, and selecting it loads both of its names back into the text boxes.
            SelectRow(f, 2)
            Assert.Equal("県営球場", Find(Of FxTextBox)(f, "txt01").Value)
            Assert.Equal("Prefectural Stadium", Find(Of FxTextBox)(f, "txt02").Value)
            SetText(f, "txt01", "県営第二球場")
            Press(f, Keys.F10)
            Assert.Equal({"市民球場", "県営第二球場"}, Listed(f, 1))

            ' Q0004 is answered Cancel, so the first F11 keeps both venues, as the next assertion
            ' checks.
            FxMessage.TestAnswer = Function(m) If(DirectCast(m, FxMessage).Id = "Q0004", DialogResult.Cancel, DialogResult.OK)
            SelectRow(f, 1)
            Press(f, Keys.F11)
            Assert.Equal(2, Listed(f, 1).Length)
            FxMessage.TestAnswer = Function(m) DialogResult.OK
            SelectRow(f, 1)
            Press(f, Keys.F11)
            Assert.Equal({"県営第二球場"}, Listed(f, 1))
        End Using
        Assert.Equal({"県営第二球場/1/Prefectural Stadium"}, Rows("SELECT 会場名, 表示順, 会場名英語表記 FROM 会場"))
        ' Q0004 is asked for both deletes, including the cancelled one.
        Assert.Equal(2, ShownIds().Count(Function(id) id = "Q0004"))
    End Sub

    <Fact>
    Public Sub OfficialsOfEachKindAreAddedListedUpdatedAndDeleted()
        ' The listing is kept from before the edits so that its order can be checked at the end.
        Dim listedInKindOrder As String()
        Using f As New SoftBallScore.SBE003()
            f.Show()
            Find(Of FxComboBox)(f, "cmb01").SelectedIndex = 0
            Dim add = Sub(kind As Integer, name As String, kana As String)
                          ' The kind code is one more than the cmb02 index: kind 1 is index 0, so
                          ' 佐藤, added as kind 2, comes back with index 1.
                          Find(Of FxComboBox)(f, "cmb02").SelectedIndex = kind - 1
                          SetText(f, "txt01", name)
                          SetText(f, "txt02", kana)
                          Press(f, Keys.F9)
                      End Sub
            add(1, "鈴木", "ｽｽﾞｷ")
            add(2, "佐藤", "ｻﾄｳ")
            add(3, "高橋", "ﾀｶﾊｼ")
            listedInKindOrder = Listed(f, 1)
            ' Sorting makes this check independent of the listing order, which the last assertion
            ' checks instead.
            Assert.Equal({"佐藤", "鈴木", "高橋"}, listedInKindOrder.OrderBy(Function(n) n).ToArray())

            ' Array.IndexOf gives an index from 0, and records start at grid row 1, hence the + 1.
            SelectRow(f, Array.IndexOf(Listed(f, 1), "佐藤") + 1)
            Assert.Equal("ｻﾄｳ", Find(Of FxTextBox)(f, "txt02").Value)
            Assert.Equal(1, Find(Of FxComboBox)(f, "cmb02").SelectedIndex)
            SetText(f, "txt01", "佐藤一郎")
            Press(f, Keys.F10)
            Assert.Contains("佐藤一郎", Listed(f, 1))

            SelectRow(f, Array.IndexOf(Listed(f, 1), "高橋") + 1)
            Press(f, Keys.F11)
            Assert.Equal(2, Listed(f, 1).Length)
        End Using
        Assert.Equal({"1/鈴木/ｽｽﾞｷ", "2/佐藤一郎/ｻﾄｳ"}, Rows("SELECT 区分, 審判・記録員名, 仮名 FROM 審判記録員 ORDER BY 区分"))
        ' The list is ordered by the kind's code (審判員, 記録員, 放送員), as its query names the table's 区分.
        Assert.Equal({"鈴木", "佐藤", "高橋"}, listedInKindOrder)
    End Sub

    <Fact>
    Public Sub PrefecturesAreAddedListedUpdatedAndDeleted()
        Using f As New SoftBallScore.SBE008()
            f.Show()
            SetText(f, "txt01", "2")
            SetText(f, "txt02", "大阪府")
            Press(f, Keys.F9)
            SetText(f, "txt01", "1")
            SetText(f, "txt02", "東京都")
            Click(f, "btnAdd")
            ' The list follows the display order typed in txt01, so 東京都 (1) comes before 大阪府 (2),
            ' even though it was added later.
            Assert.Equal({"東京都", "大阪府"}, Listed(f, 2))

            SelectRow(f, 2)
            Assert.Equal("2", Find(Of FxTextBox)(f, "txt01").Value)
            SetText(f, "txt02", "京都府")
            Press(f, Keys.F10)
            Assert.Equal({"東京都", "京都府"}, Listed(f, 2))

            SelectRow(f, 1)
            Press(f, Keys.F11)
            Assert.Equal({"京都府"}, Listed(f, 2))
        End Using
        ' Updating only the name kept 大阪府's display order of 2 for 京都府.
        Assert.Equal({"京都府/2"}, Rows("SELECT 都道府県, 表示順 FROM Ｔ都道府県"))
    End Sub

    <Fact>
    Public Sub RoundsAreAddedListedUpdatedAndDeleted()
        Using f As New SoftBallScore.SBE009()
            f.Show()
            ' Index 0 of cmb01 stores 区分 0, as the final query shows.
            Find(Of FxComboBox)(f, "cmb01").SelectedIndex = 0
            SetText(f, "txt01", "1")
            SetText(f, "txt02", "１回戦")
            SetText(f, "txt03", "1st Round")
            Press(f, Keys.F9)
            SetText(f, "txt01", "2")
            SetText(f, "txt02", "準決勝")
            SetText(f, "txt03", "Semifinal")
            Click(f, "btnAdd")
            ' 順位決定戦 and Play-Off are listed without being added here, so they come from the test
            ' database; the final query's 表示順 < 100 filter leaves them out.
            Assert.Equal({"１回戦", "準決勝", "順位決定戦"}, Listed(f, 2))
            Assert.Equal({"1st Round", "Semifinal", "Play-Off"}, Listed(f, 5))

            SelectRow(f, 2)
            Assert.Equal("Semifinal", Find(Of FxTextBox)(f, "txt03").Value)
            SetText(f, "txt02", "決勝")
            SetText(f, "txt03", "Final")
            Press(f, Keys.F10)
            Assert.Equal({"１回戦", "決勝", "順位決定戦"}, Listed(f, 2))

            SelectRow(f, 1)
            Press(f, Keys.F11)
            Assert.Equal({"決勝", "順位決定戦"}, Listed(f, 2))
        End Using
        Assert.Equal({"決勝/2/0/Final"}, Rows("SELECT ｎ回戦, 表示順, 区分, 英語表記 FROM Ｔｎ回戦 WHERE 表示順 < 100"))
    End Sub

    <Fact>
    Public Sub RoundAlreadyListedWithTheSameOrderAndNameIsRefused()
        Using f As New SoftBallScore.SBE009()
            f.Show()
            Find(Of FxComboBox)(f, "cmb01").SelectedIndex = 0
            SetText(f, "txt01", "1")
            SetText(f, "txt02", "１回戦")
            Press(f, Keys.F9)
            ' The second F9 repeats the same order and name: it is refused with E0047 before any
            ' confirmation, and only one row is left.
            Press(f, Keys.F9)
        End Using
        Assert.Equal({"Q0001", "E0047"}, ShownIds())
        Assert.Equal({"１回戦/0"}, Rows("SELECT ｎ回戦, 区分 FROM Ｔｎ回戦 WHERE 表示順 = 1"))
    End Sub

    <Fact>
    Public Sub EmptyVenueNameIsRefusedWithItsMessageAndErrorColour()
        Using f As New SoftBallScore.SBE002()
            f.Show()
            ' F9 on an empty form marks the field instead of showing a message box, so ShownIds
            ' stays empty and no venue is stored.
            Press(f, Keys.F9)
            Dim txt01 As FxTextBox = Find(Of FxTextBox)(f, "txt01")
            Assert.Equal(FxErrorMarker.ErrorBackColor, txt01.BackColor)
            Assert.Equal("会場名を入力してください。", ToolTipOf(txt01))
        End Using
        Assert.Empty(Rows("SELECT * FROM 会場"))
        Assert.Empty(ShownIds())
    End Sub

    <Fact>
    Public Sub EmptyBattingBaseIsRefusedWithItsMessageAndErrorColour()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            FillTournament(f, "春季大会")
            ' With the batting base emptied, F9 is refused and no tournament row is written.
            SetText(f, "txt09", "")
            Press(f, Keys.F9)
            Dim txt09 As FxTextBox = Find(Of FxTextBox)(f, "txt09")
            Assert.Equal(FxErrorMarker.ErrorBackColor, txt09.BackColor)
            Assert.Equal("1以上の値を入力してください。", ToolTipOf(txt09))
        End Using
        Assert.Empty(Rows("SELECT * FROM 大会名"))
    End Sub

    <Fact>
    Public Sub EmptyGameCountIsRefusedWithItsMessageAndErrorColour()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            FillTournament(f, "春季大会")
            ' An empty game count is refused with the same message as the batting base.
            SetText(f, "txt03", "")
            Press(f, Keys.F9)
            Dim txt03 As FxTextBox = Find(Of FxTextBox)(f, "txt03")
            Assert.Equal(FxErrorMarker.ErrorBackColor, txt03.BackColor)
            Assert.Equal("1以上の値を入力してください。", ToolTipOf(txt03))
        End Using
        Assert.Empty(Rows("SELECT * FROM 大会名"))
    End Sub

    <Fact>
    Public Sub EmptiedRequiredAtBatsIsWorkedOutAgainFromGameCountAndBase()
        Using f As New SoftBallScore.SBE001()
            f.Show()
            FillTournament(f, "春季大会")
            ' Left as filled in, the required at-bats would be saved as 19. Emptied, it is worked
            ' out again as 9 × 2.4 = 21.6, which is stored as 22.
            SetText(f, "txt04", "")
            Press(f, Keys.F9)
        End Using
        ' 9 games × the batting base 2.4, rounded.
        Assert.Equal({"春季大会/9/22"}, Rows("SELECT 大会名, 試合数, 規定打席 FROM 大会名"))
    End Sub

    <Fact>
    Public Sub FirstGameOfTheKindWithNoRowsIsAdded()
        Using f As New SoftBallScore.SBE009()
            f.Show()
            ' Index 1 of cmb01 stores 区分 '1'. No rows of that kind exist yet, and the new round is
            ' still saved with 表示順 1.
            Find(Of FxComboBox)(f, "cmb01").SelectedIndex = 1
            SetText(f, "txt01", "1")
            SetText(f, "txt02", "第１試合")
            Press(f, Keys.F9)
        End Using
        Assert.Equal({"第１試合/1"}, Rows("SELECT ｎ回戦, 表示順 FROM Ｔｎ回戦 WHERE 区分 = '1'"))
    End Sub

    <Fact>
    Public Sub RoundKindNotChosenIsRefusedWithItsMessageAndErrorColour()
        Using f As New SoftBallScore.SBE009()
            f.Show()
            Dim cmb01 As FxComboBox = Find(Of FxComboBox)(f, "cmb01")
            ' On a fresh screen with no kind chosen, Verify fails, and marking the combo box is
            ' its visible result.
            Assert.False(f.Header.Verify())
            Assert.Equal(FxErrorMarker.ErrorBackColor, cmb01.BackColor)
            Assert.Equal("一覧から選択してください。", ToolTipOf(cmb01))
            ' 登録 stays off while the header doesn't verify.
            Assert.False(Find(Of FxButton)(f, "btnAdd").Enabled)
        End Using
    End Sub

    ''' <summary>The message the error marking shows on the control (its tooltip).</summary>
    Private Shared Function ToolTipOf(ctl As Control) As String
        ' FxErrorMarker keeps a single ToolTip in a private static field, read here through
        ' reflection, and the text it holds for ctl is the error message.
        Dim tip = GetType(FxErrorMarker).GetField("_tip", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Return DirectCast(tip.GetValue(Nothing), ToolTip).GetToolTip(ctl)
    End Function

End Class
