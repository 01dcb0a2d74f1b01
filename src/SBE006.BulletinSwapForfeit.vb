' Handles the button row and score grid of the game-entry form: saving the game and then opening
' the SBE006C dialog, swapping batting order, recording or clearing a forfeit, and keeping score
' totals and team-cell locks current. In spd02, row 2 holds the first-batting team and row 3 the
' second; columns 2 through 15 are summed into column 16. CanTeamEdit is the shared gate for
' changing teams, and it is re-run after a save and after every cell edit. Saving compares the
' form against the _FormDt and _ScoreDT snapshots and wraps the service call in the form's
' Transaction.
Imports NC
Imports NC.Fx
Imports NC.Fx.Data
Imports NC.Fx.Extensions
Imports NC.Fx.Utilities
Imports NCCommonLib

Partial Public Class SBE006
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' Validates, saves the game (insert in Create mode, update only when something changed in
    ''' Update mode), reloads it, and opens the SBE006C dialog for the same game number. In Update
    ''' mode with no changes, nothing is saved, but the reload and the dialog still happen.
    ''' </summary>
    Private Sub btn03_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btn03.Click
        Dim dt As DataTable
        Dim editable As String

        'check there is numeric in spreadsheet
        If Not ScoreCheck() Then
            MessageProvider("E0036", "数値, X, x のいずれかを入力してください。").Show()
            Exit Sub
        End If

        '自チームチェック
        If Not CheckMyTeamNo() Then Return

        '編集内容存在チェック
        If Not spd02.Verify(True) Then Exit Sub

        Select Case CrudMode
            Case Fx.Windows.Forms.FxForm.CrudModeArgs.Create

                ' Cancel here leaves without saving and without opening the dialog.
                If MessageProvider("Q0015", "試合情報を登録して、" + btn03.Text + "画面を開きます。").Show() = DialogResult.Cancel Then Exit Sub

                '同名チェック
                Body.ClearColor()
                If Not Body.Verify(Fx.Windows.Forms.FxBodyMoveEventArgs.Empty) Then Return

                Dim headerDt As New DataTable
                Dim spdDt As New DataTable

                headerDt = MappingProvider("Form").ExportDataTable

                ' Turns a yyyyMMdd value into yyyy/MM/dd. For example, 20240501 becomes
                ' 2024/05/01. The value needs at least 8 characters or Substring throws.
                headerDt.Rows(0).Item("試合日") = headerDt.Rows(0).Item("試合日").ToString.Substring(0, 4) _
                                        & "/" & headerDt.Rows(0).Item("試合日").ToString.Substring(4, 2) _
                                        & "/" & headerDt.Rows(0).Item("試合日").ToString.Substring(6, 2)

                Dim Sakkou As String = String.Empty
                Dim Koukou As String = String.Empty

                ' SetShohai's first argument ends up in 先攻勝ち and its second in 後攻勝ち. The Update
                ' branch below does the same, even though its local names are swapped.
                SetShohai(Sakkou, Koukou)

                headerDt.Columns.Add("先攻勝ち")
                headerDt.Columns.Add("後攻勝ち")

                headerDt.Rows(0).Item("先攻勝ち") = Sakkou
                headerDt.Rows(0).Item("後攻勝ち") = Koukou

                spdDt = spd02.MappingProvider("Score").ExportDataTable

                ' Begin happens after all the exports and checks, so a failed validation never
                ' leaves a transaction open.
                If Not Transaction Is Nothing Then Transaction.BeginTransaction()
                Me.Cursor = Cursors.WaitCursor

                Try
                    Using service As New SBE006Service
                        service.insert(headerDt.Rows(0), spdDt, Transaction)
                    End Using
                    Me.Cursor = Cursors.Default
                    Transaction.Commit()
                    ' The list is refreshed only after the commit, so it shows the saved row.
                    SetGameInfoList()
                Catch spe As Exception
                    Me.Cursor = Cursors.Default
                    MessageProvider("E9011", spe.Message).Show()
                    If Not Transaction Is Nothing Then Transaction.Rollback()
                    Return
                End Try

            Case Fx.Windows.Forms.FxForm.CrudModeArgs.Update

                Dim updateFlg As Boolean = True

                Dim HeaderDt As DataTable = MappingProvider("Form").ExportDataTable
                Dim DetailDt As DataTable = spd02.MappingProvider("Score").ExportDataTable

                ' Compares the current header with the snapshot column by column, as strings. The
                ' first difference is enough to mark the data as changed.
                For headCnt As Integer = 0 To HeaderDt.Columns.Count - 1
                    If Not HeaderDt.Rows(0).Item(headCnt).ToString = _FormDt.Rows(0).Item(headCnt).ToString Then
                        updateFlg = False
                        Exit For
                    End If
                Next

                If updateFlg Then
                    For detCnt As Integer = 0 To DetailDt.Columns.Count - 1
                        ' Only the first two score rows are compared, one per team.
                        If DetailDt.Rows(0).Item(detCnt).ToString <> _ScoreDT.Rows(0).Item(detCnt).ToString OrElse _
                           DetailDt.Rows(1).Item(detCnt).ToString <> _ScoreDT.Rows(1).Item(detCnt).ToString Then
                            updateFlg = False
                            Exit For
                        End If
                    Next
                End If

                'データ変更の場合
                If Not updateFlg Then

                    If MessageProvider("Q0015", "試合情報を登録して、" + btn03.Text + "画面を開きます。").Show() = DialogResult.Cancel Then Exit Sub

                    Body.ClearColor()
                    '同名チェック
                    If Not Body.Verify(Fx.Windows.Forms.FxBodyMoveEventArgs.Empty) Then Exit Sub

                    HeaderDt.Rows(0).Item("試合日") = HeaderDt.Rows(0).Item("試合日").ToString.Substring(0, 4) _
                                                      & "/" & HeaderDt.Rows(0).Item("試合日").ToString.Substring(4, 2) _
                                                      & "/" & HeaderDt.Rows(0).Item("試合日").ToString.Substring(6, 2)

                    Dim Koukou As String = String.Empty
                    Dim Sakkou As String = String.Empty

                    SetShohai(Koukou, Sakkou)

                    HeaderDt.Columns.Add("先攻勝ち")
                    HeaderDt.Columns.Add("後攻勝ち")

                    HeaderDt.Rows(0).Item("先攻勝ち") = Koukou
                    HeaderDt.Rows(0).Item("後攻勝ち") = Sakkou

                    If Not Transaction Is Nothing Then Transaction.BeginTransaction()
                    Me.Cursor = Cursors.WaitCursor
                    Try
                        Using service As New SBE006Service
                            ' The game number comes from txt01, so it must hold an integer or
                            ' Integer.Parse throws.
                            service.update(Integer.Parse(txt01.Value), HeaderDt.Rows(0), DetailDt, Transaction)
                        End Using
                        Me.Cursor = Cursors.Default
                        Transaction.Commit()
                        SetGameInfoList()
                    Catch spe As Exception
                        Me.Cursor = Cursors.Default
                        MessageProvider("E9012", spe.Message).Show()
                        If Not Transaction Is Nothing Then Transaction.Rollback()
                        Exit Sub
                    End Try
                End If

        End Select

        Using service As New SBE006Service

            ' Reloads the saved game so the form shows the stored values, including any the
            ' service derived.
            dt = service.GetGameInfo(Integer.Parse(txt01.Value))
        End Using

        If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
            SetFormData(dt)
            ' The team cells are locked while the dialog is open and are unlocked below only if
            ' CanTeamEdit allows it.
            spd02.Cells(2, 1).Edit = False
            spd02.Cells(3, 1).Edit = False
        End If
        Using Sokuho As New SBE006C(Integer.Parse(txt01.Value))
            Sokuho.ShowDialog(Me)
        End Using

        ' After the first insert, the form switches to Update mode, so a second click runs the
        ' update path instead of inserting again.
        If Me.CrudMode = Fx.Windows.Forms.FxForm.CrudModeArgs.Create Then
            btnAdd.Enabled = False
            btn_SelectDel.Enabled = False
            btnModify.Enabled = True
            btnDelete.Enabled = True
            Me.CrudMode = Fx.Windows.Forms.FxForm.CrudModeArgs.Update
        End If


        editable = String.Empty

        ' CanTeamEdit is called once per row, and each call in Update mode queries the service
        ' again.
        spd02.Cells(2, 1).Edit = CanTeamEdit(editable)
        spd02.Cells(3, 1).Edit = CanTeamEdit(editable)

    End Sub

    ''' <summary>
    ''' Swaps the two teams' batting order by moving the first score row to the end of the exported
    ''' table and importing it back. For example, rows [A, B] become [B, A].
    ''' </summary>
    Private Sub btn04_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btn04.Click
        Dim editMsg As String = String.Empty

        If Not CanTeamEdit(editMsg) Then
            MessageProvider("E9039", editMsg).Show()
            Exit Sub
        End If

        Dim dt As New DataTable
        dt = spd02.MappingProvider("Score").ExportDataTable
        ' ImportRow appends a copy, so the original first row must be removed afterwards to keep
        ' two rows.
        dt.ImportRow(dt.Rows(0))
        dt.Rows.RemoveAt(0)
        With spd02
            ' Redraw is off during the import so the grid repaints once, not once per cell.
            .AutoRedraw = False

            .MappingProvider("Score").Import(dt)
            ' Only the second row's label cell is rewritten after the import.
            .Cells(3, 0).Value = "後攻"
            .AutoRedraw = True
        End With
    End Sub

    ''' <summary>
    ''' Returns False and sets msg to the name of the first blocker found; on True, msg is left as
    ''' it was. In Update mode, saved report, record, batting-order or real-time data for the game
    ''' blocks changes. In any mode, a non-empty score cell in rows 2 or 3 also blocks them.
    ''' </summary>
    Private Function CanTeamEdit(ByRef msg As String) As Boolean
        '試合情報変更箇所が処理可能の場合、true
        If Me.CrudMode = Fx.Windows.Forms.FxForm.CrudModeArgs.Update Then

            Dim gameNo As Integer = Integer.Parse(txt01.Value)
            ' The game date comes from the _FormDt snapshot, not the on-screen field, so the
            ' lookups match the stored game.
            Dim gameDT As String = _FormDt.Rows(0).Item("試合日").ToString.Substring(0, 4) _
                                        & "/" & _FormDt.Rows(0).Item("試合日").ToString.Substring(4, 2) _
                                        & "/" & _FormDt.Rows(0).Item("試合日").ToString.Substring(6, 2)

            Dim SokuhoDt As New DataTable
            Dim PlayerResultDT As New DataTable
            Dim BattingOrderDT As New DataTable
            Dim RealTimeDT As New DataTable

            Using service As New SBE006Service

                SokuhoDt = service.GetSokuho(gameNo, gameDT)
                PlayerResultDT = service.GetPlayerResult(gameNo)
                BattingOrderDT = service.GetBattingOrderList(gameNo, gameDT)
                RealTimeDT = service.GetRealList(gameNo)
            End Using

            ' The checks run in a fixed order, so msg names the first kind of data found, not all
            ' of them.
            If Not SokuhoDt Is Nothing AndAlso SokuhoDt.Rows.Count > 0 Then
                msg = "速報"
                Return False
            End If

            If Not PlayerResultDT Is Nothing AndAlso PlayerResultDT.Rows.Count > 0 Then
                msg = "記録"
                Return False
            End If

            If Not BattingOrderDT Is Nothing AndAlso BattingOrderDT.Rows.Count > 0 Then
                msg = "打順表データ"
                Return False
            End If

            If Not RealTimeDT Is Nothing AndAlso RealTimeDT.Rows.Count > 0 Then
                msg = "リアルタイム入力データ"
                Return False
            End If
        End If

        ' The loop stops two columns short of the end, leaving out the last two columns, which
        ' include the total in column 16.
        For hakoCnt As Integer = 2 To spd02.Columns.Count - 3
            If Not String.IsNullOrEmpty(spd02.Cells(2, hakoCnt).Value.ToString) Then
                msg = "スコア"
                Return False
            End If

            If Not String.IsNullOrEmpty(spd02.Cells(3, hakoCnt).Value.ToString) Then
                msg = "スコア"
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Records a forfeit won by the first-batting team: 7 to 0 in the totals, both times set to
    ''' 00:00, and the score cells locked.
    ''' </summary>
    Private Sub btn05_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btn05.Click
        Body.ClearColor()

        'check there is numeric in spreadsheet
        If Not ScoreCheck() Then
            MessageProvider("E0036", "数値, X, x のいずれかを入力してください。").Show()
            Exit Sub
        End If

        ' Row 2 gets a full-width space and row 3 is left empty, which marks which side the
        ' forfeit favours. The space does not parse as a number, so it adds nothing when column 15
        ' is summed.
        spd02.Cells(2, 15).Value = "　"
        spd02.Cells(3, 15).Value = String.Empty
        spd02.Cells(2, 16).Value = "7"
        spd02.Cells(3, 16).Value = "0"
        cmb12.Text = "没収試合"

        txt04.Text = "00:00"

        txt05.Text = "00:00"

        ' With both times at 00:00, the duration is 00:00 when txt06 is empty. With txt06 at
        ' 00:15, it becomes 23:45, because the subtraction wraps to the previous day.
        SetGameTime()

        scoreEdit(False)
        MessageProvider("I0010", "先攻チーム").Show()

    End Sub

    ''' <summary>
    ''' Same as btn05, but for the second-batting team: row 3 gets the space and the 7.
    ''' </summary>
    Private Sub btn06_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btn06.Click
        Body.ClearColor()

        'check there is numeric in spreadsheet
        If Not ScoreCheck() Then
            MessageProvider("E0036", "数値, X, x のいずれかを入力してください。").Show()
            Exit Sub
        End If


        spd02.Cells(2, 15).Value = String.Empty
        spd02.Cells(3, 15).Value = "　"
        spd02.Cells(2, 16).Value = "0"
        spd02.Cells(3, 16).Value = "7"
        cmb12.Text = "没収試合"

        txt04.Text = "00:00"

        txt05.Text = "00:00"

        SetGameTime()

        scoreEdit(False)

        MessageProvider("I0010", "後攻チーム").Show()

    End Sub

    ''' <summary>
    ''' Undoes a forfeit: clears column 15, recomputes the totals from the score cells, clears the
    ''' result type and unlocks the score cells.
    ''' </summary>
    Private Sub btn07_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btn07.Click

        Body.ClearColor()

        spd02.Cells(2, 15).Value = String.Empty
        spd02.Cells(3, 15).Value = String.Empty

        Dim SakkouScore As Integer = 0
        Dim KoukouScore As Integer = 0
        Dim sakkou As Integer = 0
        Dim koukou As Integer = 0
        For hakoCnt As Integer = 2 To 15
            ' X or x is stripped before parsing, so "2x" counts as 2. Cells that still fail to
            ' parse add 0.
            If Integer.TryParse(spd02.Cells(2, hakoCnt).Value.ToString.Replace("X", "").Replace("x", ""), sakkou) Then
                SakkouScore += sakkou
            End If
            If Integer.TryParse(spd02.Cells(3, hakoCnt).Value.ToString.Replace("X", "").Replace("x", ""), koukou) Then
                KoukouScore += koukou
            End If
        Next

        spd02.Cells(2, 16).Value = SakkouScore
        spd02.Cells(3, 16).Value = KoukouScore

        cmb12.SelectedIndex = -1

        scoreEdit(True)

        MessageProvider("I0800", "没収試合をクリアしました。").Show()

    End Sub

    ''' <summary>
    ''' Locks or unlocks the score cells of both team rows, using the same column range as
    ''' CanTeamEdit.
    ''' </summary>
    Private Sub scoreEdit(ByVal edit As Boolean)
        For idx As Integer = 2 To spd02.Columns.Count - 3
            spd02.Cells(2, idx).Edit = edit
            spd02.Cells(3, idx).Edit = edit
        Next

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnBack.Click
        ' Returns to the first record and then scrolls the list back to the game that was last
        ' shown.
        Bodys.MoveFirst()
        spd01_AutoScroll()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnClose.Click

        ' The close button reuses the menu handler, passing the form's type as the sender.
        ToolStripMenuItem_Click(Me.GetType, e)

    End Sub

    ''' <summary>
    ''' Recomputes both totals after any cell edit, in the same way as btn07. Outside Create mode it
    ''' also re-decides whether the team cells may be edited.
    ''' </summary>
    Private Sub spd02_CellValueChangeAfter(ByVal sender As Object, _
                                            ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd02.CellValueChangeAfter
        ' With no mode set, nothing is recomputed.
        If Me.CrudMode = Fx.Windows.Forms.FxForm.CrudModeArgs.Null Then Exit Sub

        Dim SakkouScore As Integer = 0
        Dim KoukouScore As Integer = 0
        Dim sakkou As Integer = 0
        Dim koukou As Integer = 0
        For hakoCnt As Integer = 2 To 15
            If Integer.TryParse(spd02.Cells(2, hakoCnt).Value.ToString.Replace("X", "").Replace("x", ""), sakkou) Then
                SakkouScore += sakkou
            End If
            If Integer.TryParse(spd02.Cells(3, hakoCnt).Value.ToString.Replace("X", "").Replace("x", ""), koukou) Then
                KoukouScore += koukou
            End If
        Next

        spd02.Cells(2, 16).Value = SakkouScore
        spd02.Cells(3, 16).Value = KoukouScore

        If Me.CrudMode <> Fx.Windows.Forms.FxForm.CrudModeArgs.Create Then
            Dim edittmsg As String = String.Empty
            ' This runs CanTeamEdit twice per edit, so each edit in Update mode repeats the four
            ' service queries twice.
            spd02.Cells(2, 1).Edit = CanTeamEdit(edittmsg)
            spd02.Cells(3, 1).Edit = CanTeamEdit(edittmsg)
        End If
    End Sub

    ''' <summary>
    ''' Writes elapsed time as end minus break minus start, formatted HH:mm. For example, 13:10 to
    ''' 15:40 with a 0:20 break gives 02:10.
    ''' </summary>
    Private Sub SetGameTime()
        If Not String.IsNullOrEmpty(txt04.Value) AndAlso Not String.IsNullOrEmpty(txt05.Value) Then
            Dim kaisiTime, osimai As DateTime
            ' Parsing to HH:mm and back drops seconds and puts every value on the same date, so
            ' only the clock time counts.
            kaisiTime = DateTime.Parse(DateTime.Parse(txt04.Value).ToString("HH:mm"))
            osimai = DateTime.Parse(DateTime.Parse(txt05.Value).ToString("HH:mm"))
            Dim asobi As DateTime
            If String.IsNullOrEmpty(txt06.Value) Then
                asobi = DateTime.Parse("00:00")
            Else
                asobi = DateTime.Parse(DateTime.Parse(txt06.Value).ToString("HH:mm"))
            End If

            ' Both branches use the same expression. When start is after end, for example 23:00 to
            ' 01:30, the subtraction crosses midnight and the HH:mm format gives 02:30.
            If DateTime.Compare(kaisiTime, osimai) <= 0 Then
                lbl25.Value = osimai.AddHours(-asobi.Hour).AddHours(-kaisiTime.Hour).AddMinutes(-asobi.Minute).AddMinutes(-kaisiTime.Minute).ToString("HH:mm")
            End If

            If DateTime.Compare(kaisiTime, osimai) > 0 Then
                lbl25.Value = osimai.AddHours(-asobi.Hour).AddHours(-kaisiTime.Hour).AddMinutes(-asobi.Minute).AddMinutes(-kaisiTime.Minute).ToString("HH:mm")
            End If
        End If
    End Sub

    ''' <summary>
    ''' When other teams may not be edited and a team number is set, at least one of the two score
    ''' rows must carry the user's team number. Otherwise the check shows an error and returns
    ''' False. With fewer than two rows, it passes.
    ''' </summary>
    Private Function CheckMyTeamNo() As Boolean

        Dim dt As New DataTable
        dt = spd02.MappingProvider("Score").ExportDataTable

        '他チーム試合入力NGの場合、自チームのみ、編集可能。
        If UCase(_OtherTeamEditable) <> "TRUE" AndAlso Not _MyTeamNO = "0" Then
            ' A DBNull cell is not Nothing, so it reaches the comparison as an empty string and
            ' does not match.
            If dt.Rows.Count >= 2 AndAlso dt.Rows(0).Item("チーム番号") IsNot Nothing AndAlso _
                dt.Rows(1).Item("チーム番号") IsNot Nothing Then

                '自チームチェック
                If dt.Rows(0).Item("チーム番号").ToString <> _MyTeamNO AndAlso _
                   dt.Rows(1).Item("チーム番号").ToString <> _MyTeamNO Then

                    'ワーニング「E0078」表示
                    MessageProvider("E0078").Show()

                    Return False

                End If
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Clears and locks the delete checkbox (column 5) in spd01 for every game in which the user's
    ''' team plays neither side, and shows a notice. It always returns True.
    ''' </summary>
    Private Function CheckMyTeamNo_SPD(ByVal TeamNoCheckdt As DataTable) As Boolean
        'パラメータの自チーム設定チェック
        If UCase(_OtherTeamEditable) <> "TRUE" AndAlso Not _MyTeamNO = "0" Then
            Dim deltargetdv As DataView
            ' Setting RowFilter on DefaultView leaves the caller's table view filtered after this
            ' returns.
            deltargetdv = TeamNoCheckdt.DefaultView
            deltargetdv.RowFilter = "先攻チーム番号 <> " & _MyTeamNO & " AND 後攻チーム番号 <> " & _MyTeamNO
            Dim deltargetdt As DataTable = deltargetdv.ToTable
            '試合情報部分の検索結果部分の検証
            For intGame As Integer = 0 To spd01.Rows.Count - 1
                For deltargetcnt As Integer = 0 To deltargetdt.Rows.Count - 1
                    ' Exit For only leaves the inner loop, and the outer loop goes on to the next
                    ' list row.
                    If spd01.Cells(intGame, 0).Value.ToString = deltargetdt.Rows(deltargetcnt).Item("試合番号").ToString Then
                        spd01.Cells(intGame, 5).CheckedValue = ""
                        spd01.Cells(intGame, 5).Edit = False
                        lblDel.Text = "自チーム以外の試合情報は削除できません"
                        Exit For
                    End If
                Next
            Next
        End If
        Return True
    End Function
    Private Sub SBE006_KeyDown(ByVal sender As Object, _
                           ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Maps function keys to buttons through the shared helper. The position of each argument
        ' decides which key triggers which button.
        NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Me.btnBack, Nothing, Nothing, Nothing, btnAdd, btnModify, btnDelete, btnClose)

    End Sub
    ''' <summary>
    ''' Scrolls spd01 to the row whose game number equals _spd01_ScrollPosition_GameNo, but only
    ''' when txt01 has a value.
    ''' </summary>
    Private Sub spd01_AutoScroll()
        Dim intSelectRow As Integer
        Dim intGame As Integer
        intSelectRow = 0
        Try
            If Not String.IsNullOrEmpty(Me.txt01.Text) Then
                With spd01
                    For intGame = 0 To .Rows.Count - 1
                        If .Cells(intGame, 0).Value.ToString = _spd01_ScrollPosition_GameNo Then
                            intSelectRow = intGame
                            Exit For
                        End If
                    Next

                    ' A result of 0 means either the first row or no match, and in both cases no
                    ' scroll is needed.
                    If Not intSelectRow = 0 Then
                        .AdjustScroll(intSelectRow, 1, True)
                    End If
                End With
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
