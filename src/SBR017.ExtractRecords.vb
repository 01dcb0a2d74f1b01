Option Explicit On 
Imports System.Text
Imports System.Data.SqlClient
Imports NC.Fx.Base
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Utilities
Imports NCCommonLib
Imports SoftBallScore.SoftBallScoreCommonLib
Imports SoftBallScore.SoftBallScoreCommonLib.Consts

Partial Public Class SBR017
    Inherits AbsInputForm

    ''' <summary>
    ''' True only from the moment btn04 is disabled until the Finally of btn04_Click. The run pumps
    ''' messages through DoEvents, so the form can receive a close request in the middle of it, and
    ''' this flag is what refuses that request.
    ''' </summary>
    Private _isExtracting As Boolean = False

    Private Sub SBR017_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling here keeps the form open until the Finally clears the flag. After that, a
        ' later close request goes through normally.
        If _isExtracting Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Extracts every new-record item for this run into one table, stamps each row with the txt01
    ''' label and stores the set through deleteInsert inside a transaction. All the work runs on the
    ''' UI thread. The progress dialog can repaint only through the repeated DoEvents calls. Any
    ''' exception after the first confirmation lands in the Catch, which closes the dialog, shows
    ''' the message and rolls back.
    ''' </summary>
    Private Sub btn04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn04.Click

        ' Any answer other than OK shows I1009 and leaves before any data is read or any dialog is
        ' shown.
        If Me.MessageProvider("Q1016").Show = Windows.Forms.DialogResult.OK Then
        Else
            ' This exit lies before the Try, so the Finally does not run. Nothing is lost by that,
            ' because neither btn04 nor _isExtracting has been changed yet.
            MessageProvider("I1009").Show()
            Exit Sub
        End If
        '①.[処理中メッセージ]を表示する
        Dim dialogTableData As New ProcessInfo
        ' The Finally of this Try re-enables btn04 and clears _isExtracting on every path out.
        ' That includes the input-check exits, which leave before either value was changed, so for
        ' them the reset has no visible effect.
        Try
            '入力チェックを行います
            If String.IsNullOrEmpty(Me.txt01.Value) Then
                ' The field is marked with the error and the same message is shown. Focus returns
                ' to the field so the user can correct it.
                Me.txt01.SetError(MessageProvider("E0006", "回/年度"))
                Me.MessageProvider("E0006", "回/年度").Show()
                Me.txt01.Focus()
                ' Exit Sub inside the Try still runs the Finally but not the Catch, so a failed
                ' input check shows no error dialog and attempts no rollback.
                Exit Sub
            End If
            ' The limit is counted in Shift_JIS bytes, not characters. Half-width characters take
            ' 1 byte and full-width ones 2, so "第10回" is 2+1+1+2 = 6 bytes. At most six full-width
            ' characters fit.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt01.Value) > 12 Then
                ' The "12" passed to the message is the same limit used in the comparison above.
                ' Changing one without the other makes the message disagree with the check.
                Me.txt01.SetError(MessageProvider("E0019", "12"))
                Me.MessageProvider("E0019", "12").Show()
                Me.txt01.Focus()
                Exit Sub
            End If

            ' This separate service instance serves only the warning below. It is disposed before
            ' extraction starts.
            Using tableSetService As New SBR017Service
                Dim dtDate As New DataTable
                Dim AtThatTimeMsg As String = String.Empty
                ' Only the 試合番号 column of this result is read below. Its rows feed the
                ' confirmation text and are not used anywhere else in the run.
                dtDate = tableSetService.get_gameInfo_statrTime_And_EndTime()
                ' When the query returns games, the user sees their numbers, and only Cancel stops
                ' the run. Any other answer continues. A Nothing or empty result skips the
                ' question.
                If Not dtDate Is Nothing AndAlso dtDate.Rows.Count <> 0 Then
                    ' For two games numbered 3 and 5, the message body becomes "試合番号 : 3" CRLF
                    ' "試合番号 : 5" CRLF, trailing line break included.
                    For index As Integer = 0 To dtDate.Rows.Count - 1
                        ' One line per game, for example "試合番号 : 3" followed by CRLF.
                        AtThatTimeMsg = AtThatTimeMsg & "試合番号 : " & dtDate.Rows(index)("試合番号").ToString & vbCrLf
                    Next
                    ' Leaving through Exit Sub here disposes tableSetService through the Using and
                    ' runs the Finally. The progress dialog object exists by now but has not been
                    ' shown on this path.
                    If Me.MessageProvider("Q1022", AtThatTimeMsg).Show = Windows.Forms.DialogResult.Cancel Then
                        MessageProvider("I1009").Show()
                        Exit Sub
                    End If
                End If
            End Using
            ' The button is disabled before the first DoEvents, so a click already queued on btn04
            ' cannot start a second run while this one is pumping messages.
            Me.btn04.Enabled = False
            ' Set together with the disabled button. From here until the Finally, FormClosing
            ' cancels any close request.
            _isExtracting = True
            ' DoEvents here and after each step pumps the message queue so the modeless dialog can
            ' paint while the work blocks the UI thread. It also lets other events of this form
            ' run in the middle of the extraction.
            Application.DoEvents()
            ' Only pic01 and lbl01 stay visible. With btn01 hidden, the dialog offers no way to
            ' stop the run.
            dialogTableData.pic01.Visible = True
            dialogTableData.picInfo.Visible = False
            dialogTableData.prg02.Visible = False
            dialogTableData.btn01.Visible = False
            dialogTableData.picError.Visible = False
            dialogTableData.prg01.Visible = False
            ' Title and first message are set before Show, so the dialog appears with them already
            ' in place rather than repainting after it opens.
            dialogTableData.Text = "新記録の抽出"
            dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。"
            dialogTableData.Refresh()
            ' Show rather than ShowDialog, so execution continues here while the dialog is open.
            dialogTableData.Show()
            ' A second pump right after Show gives the dialog a chance to paint before the first
            ' long query blocks the thread.
            Application.DoEvents()
            ' The cursor is restored at the end of the Try and in the Catch. The early exits above
            ' all happen before this line, so they leave the cursor unchanged.
            Me.Cursor = Cursors.WaitCursor

            'DB接続
            '新記録データ生成SQL処理(2)
            Dim dtResult As New DataTable
            ' All extraction queries share this one service instance. The write below opens its
            ' own.
            Using tableSetService As New SBR017Service
                ' The first result gives dtResult its starting columns. Each Merge below appends
                ' the rows of the next result and, by default, adds any columns dtResult does not
                ' yet have. Merge throws on a Nothing argument, so every Get_ method used this way
                ' must return a table, even an empty one.
                dtResult = tableSetService.Get_25_2Team_Record_This_Time_2Team_Saitan_Shiai_Jikan
                ' The game part never changes its label text between steps. The dialog shows the
                ' same 試合の部 message for all eleven game queries, so the user cannot tell which one
                ' is running.
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' Each step below follows one pattern: run a query, append its rows to dtResult,
                ' then update the label, Refresh and DoEvents. The query itself runs with the UI
                ' frozen, and only the gaps between steps let the dialog repaint.
                dtResult.Merge(tableSetService.Get_26_2Team_Record_This_Time_2Team_Saichou_Shiai_Jikan)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_27_2Team_Record_This_Time_2Team_Saichou_Enchou_Jikan)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_28_2Team_Record_This_Time_2Team_Saichou_Enchou_Kaisuu)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' The numeric prefixes in these method names do not set the order. dtResult
                ' receives rows strictly in call order, so this 03 step lands after the 25 to 28
                ' steps above, and deleteInsert later writes them in that order.
                dtResult.Merge(tableSetService.Get_03_2Team_Record_This_Time_2Team_Saita_Anda)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_03_2Team_Record_This_Time_2Team_Saisho_Anda)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_04_2Team_Record_This_Time_2Team_Saita_Tokuten)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_09_2Team_Record_This_Time_2Team_Saita_Tourui)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_06_2Team_Record_This_Time_2Team_Saita_Gida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_07_2Team_Record_This_Time_2Team_Saita_Shishikyu)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' After the last game query the label switches to the pitching text only inside
                ' the branches below. Until one of them runs, the dialog still shows the game
                ' message.
                dtResult.Merge(tableSetService.Get_08_2Team_Record_This_Time_2Team_Saita_Sanshin)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "試合の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' Declared without a value. It holds the first call's result only long enough for
                ' the emptiness test below.
                Dim dtPerfectGameTmp As DataTable
                ' The query runs once here to choose the branch, and again at the Merge below.
                ' Only the second result ends up in dtResult.
                dtPerfectGameTmp = tableSetService.Get_27_Player_Record_This_Time_Saita_Kanzen_Shiai()
                If Not dtPerfectGameTmp Is Nothing AndAlso dtPerfectGameTmp.Rows.Count <> 0 Then
                    ' The second call's result, not dtPerfectGameTmp, is what gets merged. If the
                    ' two calls returned different rows, what is stored differs from what the test
                    ' saw.
                    dtResult.Merge(tableSetService.Get_27_Player_Record_This_Time_Saita_Kanzen_Shiai())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                Else
                    ' With no computed perfect game, the manually entered items for _PerfectGameid
                    ' are copied instead. Each entered row becomes one dtResult row with 区分 "2"
                    ' and the constant item name and ID.
                    Dim dtSeftAddItemPerfectGame As DataTable = tableSetService.GetSelfAddItem(_PerfectGameid)
                    ' Here the manual table chooses between copying the entered rows and adding a
                    ' single placeholder. Nothing and an empty table both lead to the placeholder.
                    If Not dtSeftAddItemPerfectGame Is Nothing AndAlso dtSeftAddItemPerfectGame.Rows.Count <> 0 Then
                        For index As Integer = 0 To dtSeftAddItemPerfectGame.Rows.Count - 1
                            ' The new row is added first and then filled through the last index,
                            ' so every assignment below targets the row just added.
                            dtResult.Rows.Add(dtResult.NewRow())
                            dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                            dialogTableData.Refresh()
                            Application.DoEvents()
                            ' Unlike the later manual blocks, 項目 and 項目ID come from the constants
                            ' and not from the entered row. Every copied row therefore carries the
                            ' same item name and ID, whatever the entry itself holds.
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _PerfectGameNM
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _PerfectGameid
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "2"
                            ' ToString turns a DBNull value into an empty string. Entered rows
                            ' with a blank team, record or inning field therefore store "" in
                            ' dtResult rather than DBNull, unlike the placeholder rows, which keep
                            ' DBNull.
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtSeftAddItemPerfectGame.Rows(index).Item("チーム名１").ToString
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtSeftAddItemPerfectGame.Rows(index).Item("チーム名２").ToString
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtSeftAddItemPerfectGame.Rows(index).Item("記録").ToString
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtSeftAddItemPerfectGame.Rows(index).Item("イニング").ToString
                            ' 試合番号 is set only when the entered value is non-empty; otherwise it
                            ' stays DBNull. Text that is not an integer throws FormatException and
                            ' rolls back the run.
                            If Not String.IsNullOrEmpty(dtSeftAddItemPerfectGame.Rows(index).Item("試合番号").ToString) Then
                                dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtSeftAddItemPerfectGame.Rows(index).Item("試合番号").ToString)
                            End If
                        Next
                    Else
                        ' When there is neither a computed nor an entered record, a placeholder
                        ' row with only 項目, 項目ID and 区分 is added. The item is still stored, with
                        ' its record fields left empty.
                        dtResult.Rows.Add(dtResult.NewRow())
                        ' With the placeholder, exactly one row for this item reaches dtResult.
                        ' The stored set then holds an entry for this item even when no game
                        ' produced a perfect game and nothing was entered.
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _PerfectGameNM
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _PerfectGameid
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "2"
                    End If
                End If
                ' Same order as the perfect game block: computed rows first, then manual entries,
                ' then a placeholder.
                Dim dtNohitNorun As DataTable = tableSetService.Get_28_Player_Record_This_Time_Saita_Muanda_Mutokuten_Shiai
                ' Again the query runs once for the test and once for the merge. Only the merged
                ' second result reaches dtResult.
                If Not dtNohitNorun Is Nothing AndAlso dtNohitNorun.Rows.Count <> 0 Then
                    dtResult.Merge(tableSetService.Get_28_Player_Record_This_Time_Saita_Muanda_Mutokuten_Shiai)
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                Else
                    ' Entered rows are looked up by _NohitNorunid only after the computed query
                    ' came back Nothing or empty. With computed rows present, any manual entries
                    ' for this item are ignored.
                    Dim dtSeftAddItemNoHitNoRun As DataTable = tableSetService.GetSelfAddItem(_NohitNorunid)
                    If Not dtSeftAddItemNoHitNoRun Is Nothing AndAlso dtSeftAddItemNoHitNoRun.Rows.Count <> 0 Then
                        For index As Integer = 0 To dtSeftAddItemNoHitNoRun.Rows.Count - 1
                            dtResult.Rows.Add(dtResult.NewRow())
                            dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                            dialogTableData.Refresh()
                            Application.DoEvents()
                            ' As in the perfect game block, the constant name and ID replace
                            ' whatever the entered row holds.
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _NohitNorunNM
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _NohitNorunid
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "2"
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtSeftAddItemNoHitNoRun.Rows(index).Item("チーム名１").ToString
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtSeftAddItemNoHitNoRun.Rows(index).Item("チーム名２").ToString
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtSeftAddItemNoHitNoRun.Rows(index).Item("記録").ToString
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtSeftAddItemNoHitNoRun.Rows(index).Item("イニング").ToString
                            ' DBNull.ToString is empty, so a null 試合番号 and an empty one both skip
                            ' the assignment and leave the column DBNull.
                            If Not String.IsNullOrEmpty(dtSeftAddItemNoHitNoRun.Rows(index).Item("試合番号").ToString) Then
                                dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtSeftAddItemNoHitNoRun.Rows(index).Item("試合番号").ToString)
                            End If
                        Next
                    Else
                        ' Placeholder row: only 項目, 項目ID and 区分 are set. チーム名１, チーム名２, 記録, イニング
                        ' and 試合番号 stay DBNull from NewRow.
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _NohitNorunNM
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _NohitNorunid
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "2"
                    End If
                End If

                ' These two strikeout queries are merged directly, with no manual fallback. An
                ' empty result simply adds no row for that item, so unlike the blocks above, the
                ' item can be absent from the stored set.
                dtResult.Merge(tableSetService.Get_25_Player_Record_This_Time_Saita_Datsusanshin)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_25_Player_Record_This_Time_Saita_Enchou_Datsusanshin)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ''「今回の最多連続奪三振（試合）＝手入力」を表示する
                Dim dtMostConsecutiveStrikingOut As DataTable = tableSetService.GetSelfAddItem(_MostConsecutiveStrikingOutId)
                ' Unlike the two blocks above, entered rows keep their own 項目 and 項目ID from the
                ' source table. The constants are used only for the placeholder.
                If Not dtMostConsecutiveStrikingOut Is Nothing AndAlso dtMostConsecutiveStrikingOut.Rows.Count <> 0 Then
                    ' Each entered row yields exactly one dtResult row. Three entered strikeout
                    ' streaks produce three rows, each with 区分 "2".
                    For index As Integer = 0 To dtMostConsecutiveStrikingOut.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostConsecutiveStrikingOut.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostConsecutiveStrikingOut.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "2"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostConsecutiveStrikingOut.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostConsecutiveStrikingOut.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostConsecutiveStrikingOut.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostConsecutiveStrikingOut.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostConsecutiveStrikingOut.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostConsecutiveStrikingOut.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    ' Reached when GetSelfAddItem returns Nothing or no rows. One placeholder row
                    ' is added with the constant name and ID, keeping this item in the stored set.
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostConsecutiveStrikingOutNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostConsecutiveStrikingOutId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "2"
                End If


                '今回の最少投球数（１試合　選手） add 2011.10.4
                Dim dtPlayerCnt As New DataTable
                ' Stays 0 when GetPlayerCnt returns no row. Becomes 10000 when MENBER_COUNT is
                ' empty. A non-numeric value throws and aborts the run.
                Dim intPlayerCnt As Integer = 0
                ' The count is read first because it is the Get_17 query's argument. For example,
                ' MENBER_COUNT "9" passes 9 and an empty value passes 10000.
                dtPlayerCnt = tableSetService.GetPlayerCnt()
                If Not dtPlayerCnt Is Nothing AndAlso dtPlayerCnt.Rows.Count <> 0 Then
                    If String.IsNullOrEmpty(dtPlayerCnt.Rows(0).Item("MENBER_COUNT").ToString) Then
                        intPlayerCnt = 10000
                    Else
                        intPlayerCnt = Integer.Parse(dtPlayerCnt.Rows(0).Item("MENBER_COUNT").ToString)
                    End If
                End If

                ' This table holds the Get_17 minimum pitch count result, whatever the variable
                ' name says.
                Dim dtMostInningRBI As DataTable = tableSetService.Get_17_Player_Record_This_Time_Saisho_Tokyusu(intPlayerCnt)
                ' A candidate row is dropped only when its team name resolves to a team number and
                ' GetMinPitchGamePlayer returns more than one row for that game and team. With
                ' zero or one row, or no team match, the row stays.
                If Not dtMostInningRBI Is Nothing AndAlso dtMostInningRBI.Rows.Count <> 0 Then
                    For i As Integer = 0 To dtMostInningRBI.Rows.Count - 1
                        ' This Using opens a service for each candidate row even when the team
                        ' lookup then finds nothing. A result of N rows therefore costs up to 2N
                        ' extra service instances on top of the shared one.
                        Using tableSetService1 As New SBR017Service
                            '最少投球数（１試合　選手）の重複チーム名削除
                            Dim dtTeamNO As DataTable
                            ' Every row opens two more service instances, one for the team lookup
                            ' and one for the game lookup. Each is disposed before the next row.
                            dtTeamNO = tableSetService1.GetTeamNO(dtMostInningRBI.Rows(i).Item("チーム名").ToString)
                            If Not dtTeamNO Is Nothing AndAlso dtTeamNO.Rows.Count <> 0 Then
                                Using tableSetService2 As New SBR017Service
                                    Dim dtPitchGame As DataTable
                                    ' Both numbers are parsed from text. An empty or non-numeric
                                    ' 試合番号 or チーム番号 throws and aborts the whole run through the
                                    ' Catch.
                                    dtPitchGame = tableSetService2.GetMinPitchGamePlayer(Integer.Parse(dtMostInningRBI.Rows(i).Item("試合番号").ToString), Integer.Parse(dtTeamNO.Rows(0).Item("チーム番号").ToString))
                                    If Not dtPitchGame Is Nothing AndAlso dtPitchGame.Rows.Count <> 0 Then
                                        ' Exactly one matching row keeps the candidate. For
                                        ' example, if GetMinPitchGamePlayer returns two rows for
                                        ' game 4 and the team's number, candidate i is deleted. If
                                        ' it returns one row, the candidate stays.
                                        If dtPitchGame.Rows.Count > 1 Then
                                            ' Delete on a row in Unchanged state only marks it
                                            ' Deleted and leaves it in Rows, so index i stays
                                            ' valid for the rest of the loop. A row still in Added
                                            ' state would be removed at once and shift the indices
                                            ' that follow.
                                            dtMostInningRBI.Rows(i).Delete()
                                        End If
                                    End If
                                End Using
                            End If
                        End Using
                    Next
                End If

                Dim mostInningRBIView As New DataView
                ' DefaultView shows current rows only. Rows marked Deleted in the loop above are
                ' therefore left out of both ToTable copies below.
                mostInningRBIView = dtMostInningRBI.DefaultView
                ' Member is read for its first surviving row, while Team supplies the empty table
                ' with the same schema. Both come from the same view, so both already leave out
                ' the rows marked Deleted.
                Dim dtMostInningRBIMember As DataTable = mostInningRBIView.ToTable
                Dim dtMostInningRBITeam As DataTable = mostInningRBIView.ToTable
                ' Clear keeps the columns and drops the rows. This copy serves as an empty table
                ' with the same schema as the query result.
                dtMostInningRBITeam.Clear()
                ' Only the first surviving row is carried over, so at most one minimum-pitch-count
                ' row reaches dtResult even when the query returned several. The outer count still
                ' includes rows marked Deleted. The inner check covers the case where all of them
                ' were deleted.
                If dtMostInningRBI.Rows.Count > 0 Then
                    If dtMostInningRBIMember.Rows.Count <> 0 Then
                        ' Rows.Add with no values appends one row whose columns start empty or at
                        ' their defaults. Because the table was just cleared, Rows(0) is that new
                        ' row.
                        dtMostInningRBITeam.Rows.Add()
                        ' The record is round-tripped through Integer, so "045" is stored as "45".
                        ' A value with a decimal point or other text throws FormatException and
                        ' aborts the run through the Catch.
                        dtMostInningRBITeam.Rows(0).Item("記録") = Integer.Parse(dtMostInningRBIMember.Rows(0).Item("記録").ToString).ToString
                        ' 項目 and 区分 are copied as the query returned them, unlike the manual
                        ' blocks, which force 区分 to a fixed value.
                        dtMostInningRBITeam.Rows(0).Item("項目") = dtMostInningRBIMember.Rows(0).Item("項目")
                        ' This table's column is named 項目ＩＤ with full-width letters, unlike the
                        ' half-width 項目ID written for the rows built elsewhere in this method.
                        ' Merge matches columns by name, so the two are separate columns.
                        dtMostInningRBITeam.Rows(0).Item("項目ＩＤ") = dtMostInningRBIMember.Rows(0).Item("項目ＩＤ")
                        ' Team names are copied as objects, so a DBNull from the query stays
                        ' DBNull. The manual blocks, by contrast, store ToString text, which turns
                        ' DBNull into "".
                        dtMostInningRBITeam.Rows(0).Item("チーム名１") = dtMostInningRBIMember.Rows(0).Item("チーム名１")
                        dtMostInningRBITeam.Rows(0).Item("チーム名２") = dtMostInningRBIMember.Rows(0).Item("チーム名２")
                        ' イニング is not copied, so this row reaches dtResult with it empty.
                        dtMostInningRBITeam.Rows(0).Item("試合番号") = dtMostInningRBIMember.Rows(0).Item("試合番号")
                        dtMostInningRBITeam.Rows(0).Item("区分") = dtMostInningRBIMember.Rows(0).Item("区分")
                    End If
                End If
                ' Merging this table appends one row at most and adds any of its columns that
                ' dtResult lacks.
                dtResult.Merge(dtMostInningRBITeam)
                ' This label update runs whether or not a row was added above.
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' These two pitch-count queries are merged as returned. The duplicate-team
                ' filtering applied to Get_17 is not applied to them.
                dtResult.Merge(tableSetService.Get_18_Player_Record_This_Time_Saita_Tokyusu)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_19_Player_Record_This_Time_Saita_Enchou_Tokyusu)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "投手の部処理中です"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' From here the label's third line names the item in progress, so the dialog shows
                ' which batting item is running.
                dtResult.Merge(tableSetService.Get_27_1Team_Record_This_Time_1Team_Saikou_Dagekiritsu)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "今回の最高打撃率（１試合　１チーム）"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_27_Player_Record_This_Time_Saikou_Dagekiritsu)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "大会通算個人最高打率"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' From this item on, each pair runs the player query before the 1Team query. The
                ' batting-average pair just above runs them in the opposite order, so its rows
                ' land team first.
                dtResult.Merge(tableSetService.Get_05_Player_Record_This_Time_Saita_Daten)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "今回の最多打点（１試合　選手）"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_05_1Team_Record_This_Time_1Team_Saita_Daten)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "今回の最多打点（１試合　１チーム）"
                dialogTableData.Refresh()
                Application.DoEvents()
                ' Manual items in the batting part get 区分 "3", while rows added in the pitching
                ' part get "2". A placeholder row is added when nothing was entered.
                Dim dtMostInningRBIa As DataTable = tableSetService.GetSelfAddItem(_MostInningRBIId)
                If Not dtMostInningRBIa Is Nothing AndAlso dtMostInningRBIa.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostInningRBIa.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多打点"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostInningRBIa.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostInningRBIa.Rows(index).Item("項目ID").ToString
                        ' 区分 "3" is written regardless of what the entered row carries.
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostInningRBIa.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostInningRBIa.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostInningRBIa.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostInningRBIa.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostInningRBIa.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostInningRBIa.Rows(index).Item("試合番号").ToString)
                        End If
                        ' A second label update after the row is filled. It changes no data and
                        ' only gives the dialog another chance to paint, so this block repaints
                        ' twice per entered row.
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多打点"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                    Next
                Else
                    ' The label refreshes between these assignments only repaint the dialog; they
                    ' change no data.
                    dtResult.Rows.Add(dtResult.NewRow())
                    ' This placeholder is filled one column at a time with a repaint after each.
                    ' The other placeholders set all three columns together after a single
                    ' repaint.
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostInningRBINm
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多打点"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostInningRBIId
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多打点"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多打点"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                End If

                dtResult.Merge(tableSetService.Get_04_Player_Record_This_Time_Saita_Tokuten)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "今回の最多得点（１試合　選手）"
                dialogTableData.Refresh()
                Application.DoEvents()

                dtResult.Merge(tableSetService.Get_04_1Team_Record_This_Time_1Team_Saita_Tokuten)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "今回の最多得点（１試合　１チーム）"
                dialogTableData.Refresh()
                Application.DoEvents()

                ' The literal 307 here is the same item ID that the placeholder writes as the text
                ' "307". Entered rows found by this lookup bring their own 項目 and 項目ID from the
                ' source table.
                Dim dtMostInningRBIb As DataTable = tableSetService.GetSelfAddItem(307)
                If Not dtMostInningRBIb Is Nothing AndAlso dtMostInningRBIb.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostInningRBIb.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多得点"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostInningRBIb.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostInningRBIb.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostInningRBIb.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostInningRBIb.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostInningRBIb.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostInningRBIb.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostInningRBIb.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostInningRBIb.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合１イニングチーム最多得点"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    ' This fallback uses literal text and the literal ID "307" rather than
                    ' constants. Renaming item 307 means changing these two values as well.
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = "最多得点(1イニング)"
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = "307"
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If
                ''最多本塁打(個人・1試合)
                dtResult.Merge(tableSetService.Get_Player_Record_This_Time_Saita_Honnruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(個人・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()

                ''最多本塁打(チーム・1試合)
                dtResult.Merge(tableSetService.Get_1Team_Record_This_Time_Saita_Honnruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(チーム・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()

                ''最多本塁打(1イニング)(手入力)を表示する
                Dim dtMostHomeRunInput As DataTable = tableSetService.GetSelfAddItem(_MostHomeRunId)
                If Not dtMostHomeRunInput Is Nothing AndAlso dtMostHomeRunInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostHomeRunInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(1イニング)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostHomeRunInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostHomeRunInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostHomeRunInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostHomeRunInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostHomeRunInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostHomeRunInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostHomeRunInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostHomeRunInput.Rows(index).Item("試合番号").ToString)
                        End If
                        ' As in the inning-RBI block, the label is refreshed a second time after
                        ' each entered row.
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(1イニング)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(1イニング)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostHomeRunNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostHomeRunId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If


                ''最多本塁打(本塁打･大会)を表示する
                dtResult.Merge(tableSetService.Get_Record_Taikai_Saita_Honnruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(本塁打･大会)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多本塁打(チーム･大会)を表示する
                dtResult.Merge(tableSetService.Get_1Team_Record_Taikai_Saita_Honnruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(チーム･大会)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多本塁打(個人･大会)を表示する
                dtResult.Merge(tableSetService.Get_Player_Record_Taikai_Saita_Honnruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多本塁打(個人･大会)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''試合満塁ホームラン(手入力)を表示する
                Dim dtGrandSlamHomerInput As DataTable = tableSetService.GetSelfAddItem(_GrandSlamHomerId)
                If Not dtGrandSlamHomerInput Is Nothing AndAlso dtGrandSlamHomerInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtGrandSlamHomerInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合満塁ホームラン(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtGrandSlamHomerInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtGrandSlamHomerInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtGrandSlamHomerInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtGrandSlamHomerInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtGrandSlamHomerInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtGrandSlamHomerInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtGrandSlamHomerInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtGrandSlamHomerInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    ' Without any entry, one placeholder keeps the grand-slam item in the stored
                    ' set, with its record fields left DBNull.
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合満塁ホームラン(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _GrandSlamHomerNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _GrandSlamHomerId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If

                ''最多三塁打(個人・1試合)を表示する
                dtResult.Merge(tableSetService.Get_Player_Record_This_Time_Saita_Sanruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多三塁打(個人・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多三塁打(チーム・1試合)を表示する
                dtResult.Merge(tableSetService.Get_1Team_Record_This_Time_Saita_Sanruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多三塁打(チーム・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多三塁打(1イニング)(手入力)を表示する
                Dim dtMostThreeBaseHiterInput As DataTable = tableSetService.GetSelfAddItem(_MostThreeBaseHitId)
                If Not dtMostThreeBaseHiterInput Is Nothing AndAlso dtMostThreeBaseHiterInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostThreeBaseHiterInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多三塁打(1イニング)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostThreeBaseHiterInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostThreeBaseHiterInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostThreeBaseHiterInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostThreeBaseHiterInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostThreeBaseHiterInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostThreeBaseHiterInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostThreeBaseHiterInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostThreeBaseHiterInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多三塁打(1イニング)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostThreeBaseHitNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostThreeBaseHitId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If


                ''最多二塁打(個人・1試合)を表示する
                dtResult.Merge(tableSetService.Get_Player_Record_This_Time_Saita_Niruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多二塁打(個人・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()

                '最多二塁打(チーム・1試合)を表示する
                dtResult.Merge(tableSetService.Get_1Team_Record_This_Time_Saita_Niruida)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多二塁打(チーム・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()

                ''最多二塁打(1イニング)(手入力)を表示する
                Dim dtMostTwoBaseHiterInput As DataTable = tableSetService.GetSelfAddItem(_MostTwoBaseHitId)
                If Not dtMostTwoBaseHiterInput Is Nothing AndAlso dtMostTwoBaseHiterInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostTwoBaseHiterInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多二塁打(1イニング)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostTwoBaseHiterInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostTwoBaseHiterInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostTwoBaseHiterInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostTwoBaseHiterInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostTwoBaseHiterInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostTwoBaseHiterInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostTwoBaseHiterInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostTwoBaseHiterInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多二塁打(1イニング)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostTwoBaseHitNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostTwoBaseHitId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If

                ''最多安打数(個人・1試合)を表示する
                dtResult.Merge(tableSetService.Get_Player_Record_This_Time_Saita_Anda)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多安打数(個人・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多安打数(チーム・1試合)を表示する
                dtResult.Merge(tableSetService.Get_1Team_Record_This_Time_Saita_Anda)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多安打数(チーム・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()

                '最多安打数(1イニング)(手入力)を表示する
                Dim dtMostHitInput As DataTable = tableSetService.GetSelfAddItem(_MostHitId)
                If Not dtMostHitInput Is Nothing AndAlso dtMostHitInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostHitInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多安打数(1イニング)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostHitInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostHitInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostHitInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostHitInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostHitInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostHitInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostHitInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostHitInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多安打数(1イニング)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostHitNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostHitId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If

                ''連続安打数(個人)(手入力)を表示する
                Dim dtMostConsecutiveHitByPlayerInput As DataTable = tableSetService.GetSelfAddItem(_MostConsecutiveHitByPlayerId)
                If Not dtMostConsecutiveHitByPlayerInput Is Nothing AndAlso dtMostConsecutiveHitByPlayerInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostConsecutiveHitByPlayerInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "連続安打数(個人)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostConsecutiveHitByPlayerInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostConsecutiveHitByPlayerInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostConsecutiveHitByPlayerInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostConsecutiveHitByPlayerInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostConsecutiveHitByPlayerInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostConsecutiveHitByPlayerInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostConsecutiveHitByPlayerInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostConsecutiveHitByPlayerInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "連続安打数(個人)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostConsecutiveHitByPlayerNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostConsecutiveHitByPlayerId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If
                ''連続安打数(チーム)(手入力)を表示する
                Dim dtMostConsecutiveHitByTeamInput As DataTable = tableSetService.GetSelfAddItem(_MostConsecutiveHitByTeamId)
                If Not dtMostConsecutiveHitByTeamInput Is Nothing AndAlso dtMostConsecutiveHitByTeamInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostConsecutiveHitByTeamInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "連続安打数(チーム)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostConsecutiveHitByTeamInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostConsecutiveHitByTeamInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostConsecutiveHitByTeamInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostConsecutiveHitByTeamInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostConsecutiveHitByTeamInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostConsecutiveHitByTeamInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostConsecutiveHitByTeamInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostConsecutiveHitByTeamInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "連続安打数(チーム)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()

                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostConsecutiveHitByTeamNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostConsecutiveHitByTeamId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If

                ''試合サイクルヒット(手入力)を表示する
                Dim dtCycleHitInput As DataTable = tableSetService.GetSelfAddItem(_CycleHitId)
                If Not dtCycleHitInput Is Nothing AndAlso dtCycleHitInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtCycleHitInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合サイクルヒット(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtCycleHitInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtCycleHitInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtCycleHitInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtCycleHitInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtCycleHitInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtCycleHitInput.Rows(index).Item("イニング").ToString

                        If Not String.IsNullOrEmpty(dtCycleHitInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtCycleHitInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "試合サイクルヒット(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()

                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _CycleHitNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _CycleHitId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If

                ''最多盗塁数(個人・1試合)を表示する
                dtResult.Merge(tableSetService.Get_Player_Record_This_Time_Saita_Tourui)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多盗塁数(個人・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多盗塁数(チーム・1試合)を表示する
                dtResult.Merge(tableSetService.Get_1Team_Record_This_Time_Saita_Tourui)
                dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多盗塁数(チーム・1試合)"
                dialogTableData.Refresh()
                Application.DoEvents()
                ''最多盗塁数(1イニング)(手入力)を表示する
                Dim dtMostStealInput As DataTable = tableSetService.GetSelfAddItem(_MostStealId)
                If Not dtMostStealInput Is Nothing AndAlso dtMostStealInput.Rows.Count <> 0 Then
                    For index As Integer = 0 To dtMostStealInput.Rows.Count - 1
                        dtResult.Rows.Add(dtResult.NewRow())
                        dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多盗塁数(1イニング)(手入力)"
                        dialogTableData.Refresh()
                        Application.DoEvents()
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = dtMostStealInput.Rows(index).Item("項目").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = dtMostStealInput.Rows(index).Item("項目ID").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名１") = dtMostStealInput.Rows(index).Item("チーム名１").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("チーム名２") = dtMostStealInput.Rows(index).Item("チーム名２").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("記録") = dtMostStealInput.Rows(index).Item("記録").ToString
                        dtResult.Rows(dtResult.Rows.Count - 1).Item("イニング") = dtMostStealInput.Rows(index).Item("イニング").ToString
                        If Not String.IsNullOrEmpty(dtMostStealInput.Rows(index).Item("試合番号").ToString) Then
                            dtResult.Rows(dtResult.Rows.Count - 1).Item("試合番号") = Integer.Parse(dtMostStealInput.Rows(index).Item("試合番号").ToString)
                        End If
                    Next
                Else
                    dtResult.Rows.Add(dtResult.NewRow())
                    dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "打撃の部処理中です" + vbCrLf + "最多盗塁数(1イニング)(手入力)"
                    dialogTableData.Refresh()
                    Application.DoEvents()
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目") = _MostStealNm
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("項目ID") = _MostStealId
                    dtResult.Rows(dtResult.Rows.Count - 1).Item("区分") = "3"
                End If

            End Using

            '書き込み DB書き込み
            dtResult.Columns.Add("年度")
            ' Every row, including placeholders, gets the same label from txt01. Columns.Add just
            ' above creates a String column. It throws DuplicateNameException if any merged result
            ' already had a 年度 column.
            For Each dataRow As DataRow In dtResult.Rows
                dataRow("年度") = Me.txt01.Value
            Next
            ' The extraction service was disposed at the End Using above. Nothing from this point
            ' reads from the database before the write.
            dialogTableData.Refresh()
            Application.DoEvents()
            ' The transaction starts only after all reads are done. The extraction queries run
            ' outside it, and only deleteInsert is covered.
            If Not Transaction Is Nothing Then
                Transaction.BeginTransaction()
            End If
            dialogTableData.lbl01.Text = "処理中です。暫くお待ちください。" + vbCrLf + "今回の新記録データ生成中です"
            dialogTableData.Refresh()
            Application.DoEvents()
            ' A fresh service instance is used for the write, and it is disposed before Commit
            ' runs.
            Using tableSetService As New SBR017Service
                ' deleteInsert writes dtResult in place of the previously stored records, inside
                ' Transaction. Rows go in the order the steps above appended them.
                tableSetService.deleteInsert(dtResult, Transaction)
            End Using
            dialogTableData.Refresh()
            Application.DoEvents()
            ' Commit is reached only when deleteInsert returned normally. An exception there skips
            ' it and goes to the Catch, which rolls back instead.
            Transaction.Commit()
            ' The dialog is closed only after Commit. SetData and the I1010 message follow.
            dialogTableData.Close()
            ' SetData runs only after a successful commit. On failure the Catch skips it, so the
            ' form keeps what it showed before the run.
            SetData()
            'カーソルを元に戻す
            Me.Cursor = Cursors.Default
            ' I1010 is the last step of a successful run and is shown after the cursor has been
            ' restored.
            Me.MessageProvider("I1010").Show()
        Catch ex As Exception
            ' Any exception from the input checks onward lands here, including parse errors and a
            ' Merge on Nothing. The dialog is closed whether or not it was shown.
            dialogTableData.Close()
            ' E9011 shows the exception's own message text, so the user sees, for example, the
            ' FormatException text caused by a bad 試合番号.
            Me.MessageProvider("E9011", ex.Message).Show()
            ' Rollback is attempted only when a Transaction object exists.
            If Not Transaction Is Nothing Then
                Transaction.Rollback()
            End If
            ' The cursor is reset here as well, because the reset on the success path never ran.
            Me.Cursor = Cursors.Default
        Finally
            ' Runs on every exit from the Try, whether success, failure or an early Exit Sub, so
            ' the form can close again and btn04 accepts the next click.
            _isExtracting = False
            Me.btn04.Enabled = True
        End Try
    End Sub

End Class
