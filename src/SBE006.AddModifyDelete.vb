' Handles the add, modify and delete buttons of the SBE006 form, and each one runs as a single
' transaction through SBE006Service. Add and modify share the same flow: verify the body, possibly
' ask about an unset game time, run CheckMyTeamNo, confirm, then export the "Form" and "Score"
' mappings, rewrite 試合日 from yyyyMMdd to yyyy/MM/dd and attach win flags from SetShohai. Modify
' also archives the old match records to history when the game number or date changes, then
' carries that change into player results, kana columns and related tables. Delete reads the
' dependent data first, warns about each kind it finds, archives the records and removes the
' dependents before the game itself. Every path commits, moves Bodys to its first entry and calls
' SetGameInfoList, or shows an error and rolls back.
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Partial Public Class SBE006
    Inherits NCCommonLib.AbsInputForm

    '/* 2023/08/22 CHG BEGIN  */
    '/* 2023/08/22 CHG END    */

    '/* 2023/09/08 ADD BEGIN  */

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Clears earlier highlighting before Verify runs, so only the fields that fail this time
        ' are marked; if Verify fails, nothing is saved.
        Body.ClearColor()
        If Not Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        '/* 2023/09/29 ADD BEGIN  */
        '試合状況が棄権の場合
        If cmb12.Text = "棄権" Then
            '先攻７－後攻０、または先攻０－後攻７の棄権試合は試合時間のチェックを行わない。
            If spd02.Cells(2, 16).Value.ToString = "7" AndAlso
        spd02.Cells(3, 16).Value.ToString = "0" AndAlso
            spd02.Cells(2, 15).Value.ToString = "　" AndAlso
            spd02.Cells(3, 15).Value.ToString = String.Empty Then
                ' Reached only when cmb12 reads 棄権 and the score cells show 7 to 0, with the
                ' winning side's column 15 holding a single full-width space and the other side's
                ' column 15 empty (or the mirror case below). The jump skips only the unset-time
                ' prompt; CheckMyTeamNo and the confirmation still run.
                GoTo TIMECHECKJUMP
            ElseIf spd02.Cells(2, 16).Value.ToString = "0" AndAlso
        spd02.Cells(3, 16).Value.ToString = "7" AndAlso
            spd02.Cells(2, 15).Value.ToString = String.Empty AndAlso
            spd02.Cells(3, 15).Value.ToString = "　" Then
                GoTo TIMECHECKJUMP
            End If
        End If
        '/* 2023/09/29 ADD END    */

        '/* 2023/10/15 ADD BEGIN  */

        '試合時間が再開の入力時に未設定の場合
        If String.IsNullOrEmpty(lbl25.Value) OrElse lbl25.Value = "00:00" Then
            '再開チェック
            If Me.MessageProvider.Messages("Q0015", "試合時間が未設定です。").Show() = DialogResult.Cancel Then
                '試合開始時間、試合終了始時間を入力してください。
                Me.MessageProvider.Messages("I0800", "試合開始時間、試合終了始時間を入力してください。").Show()
                ' When lbl25 is empty or "00:00", answering OK to Q0015 lets the save go ahead
                ' with no game time. Cancel shows I0800, puts the cursor in txt04 and stops the
                ' save.
                txt04.Focus()
                Exit Sub

            End If
        End If
        '/* 2023/10/15 ADD END    */
TIMECHECKJUMP:

        '********** 入力値チェック追加 2024/11/21 ここから **********
        'チーム表と試合結果の入力チェック
        If Not CheckMyTeamNo() Then
            ' Runs on every path, including the forfeit jump, so the team and result checks cannot
            ' be bypassed.
            Exit Sub
        End If
        '********** 入力値チェック追加 2024/11/21 ここまで **********

        If Me.MessageProvider.Messages("Q0001").Show = DialogResult.Cancel Then
            ' Cancelling the Q0001 confirmation leaves the database and the form untouched.
            Exit Sub
        End If
        Dim form As DataTable = New DataTable

        Dim score As DataTable = New DataTable
        ' The export replaces the empty table created above, and the code expects exactly one row
        ' at index 0.
        form = Me.MappingProvider("Form").ExportDataTable

        '試合画面の表示の変更 2024/11/15 ここから
        form.Rows(0)("試合日") = form.Rows(0)("試合日").ToString.Substring(0, 4) + "/" +
                                form.Rows(0)("試合日").ToString.Substring(4, 2) + "/" +
                                form.Rows(0)("試合日").ToString.Substring(6, 2)
        '試合画面の表示の変更 2024/11/15 ここまで

        '勝敗 2015/02/10
        Dim senkoResult As String = String.Empty
        Dim kokoResult As String = String.Empty

        ' Fills both flags as "0" or "1" from the score sheet; see SetShohai for how each case is
        ' decided.
        SetShohai(senkoResult, kokoResult)

        ' The two flag columns do not come from the Form mapping, so they are added to the
        ' exported table before the row goes to the service.
        form.Columns.Add("先攻勝ち")
        form.Columns.Add("後攻勝ち")
        form.Rows(0)("先攻勝ち") = senkoResult
        form.Rows(0)("後攻勝ち") = kokoResult

        ' Score rows come straight from spd02's own "Score" mapping, not from the form body.
        score = spd02.MappingProvider("Score").ExportDataTable

        ' BeginTransaction is guarded against a missing Transaction, and the same object is passed
        ' to every service call so that they commit or roll back together.
        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svcData As SBE006Service = New SBE006Service
                ' The service instance is disposed when the Using block ends, before Commit runs.
                svcData.insert(form.Rows(0), score, Transaction)
            End Using
            Me.Cursor = Cursors.Default
            Transaction.Commit()
            ' After a successful commit, moves Bodys to its first entry and rebuilds the game list
            ' so the new game shows up.
            Me.Bodys.MoveFirst()
            SetGameInfoList()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider.Messages("E9011", ex.Message).Show()
            ' Any exception from the service call lands here, which shows E9011 with the exception
            ' text and undoes the inserts.
            If Not Transaction Is Nothing Then Transaction.Rollback()
        End Try


    End Sub

    ''' <summary>
    ''' Sets senkoResult from spd02 row 2 and kokoResult from row 3, each as "1" or "0", and both
    ''' start at "0". Select Case True picks the first case that holds. If row 2 column 15 is a
    ''' full-width space, only senkoResult becomes "1", even if row 3 also has one. Otherwise, a
    ''' space in row 3 sets only kokoResult.
    ''' </summary>
    Private Sub SetShohai(ByRef senkoResult As String, ByRef kokoResult As String)
        senkoResult = "0"
        kokoResult = "0"

        Select Case True
            Case spd02.Cells(2, 15).Value.ToString = "　"
                senkoResult = "1"
            Case spd02.Cells(3, 15).Value.ToString = "　"
                kokoResult = "1"
            Case Not (spd02.Cells(2, 15).Value.ToString = "　" OrElse spd02.Cells(3, 15).Value.ToString = "　")
                ' Reached only when neither column 15 cell holds the space, so this case's own
                ' condition is then always true. Column 16 is compared as integers: 5 against 3
                ' gives "1" and "0", and a 4 to 4 tie leaves both "0". A cell that is not numeric
                ' makes Integer.Parse throw a FormatException.
                If Integer.Parse(spd02.Cells(2, 16).Value.ToString) > Integer.Parse(spd02.Cells(3, 16).Value.ToString) Then
                    senkoResult = "1"
                End If
                If Integer.Parse(spd02.Cells(3, 16).Value.ToString) > Integer.Parse(spd02.Cells(2, 16).Value.ToString) Then
                    kokoResult = "1"
                End If
        End Select
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        Body.ClearColor()
        If Not Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        '/* 2023/09/29 ADD BEGIN  */
        If cmb12.Text = "棄権" Then

            ' Same forfeit bypass as in btnAdd_Click: a 7 to 0 or 0 to 7 score with the matching
            ' space and empty column 15 cells skips only the game-time prompt.
            If spd02.Cells(2, 16).Value.ToString = "7" AndAlso
        spd02.Cells(3, 16).Value.ToString = "0" AndAlso
            spd02.Cells(2, 15).Value.ToString = "　" AndAlso
            spd02.Cells(3, 15).Value.ToString = String.Empty Then
                GoTo TIMECHECKJUMP
            ElseIf spd02.Cells(2, 16).Value.ToString = "0" AndAlso
        spd02.Cells(3, 16).Value.ToString = "7" AndAlso
            spd02.Cells(2, 15).Value.ToString = String.Empty AndAlso
            spd02.Cells(3, 15).Value.ToString = "　" Then
                GoTo TIMECHECKJUMP
            End If
        End If
        '/* 2023/09/29 ADD END    */

        '/* 2023/10/15 ADD BEGIN  */
        '試合時間が再開の入力時に未設定の場合
        If String.IsNullOrEmpty(lbl25.Value) OrElse lbl25.Value = "00:00" Then
            '再開チェック
            If Me.MessageProvider.Messages("Q0015", "試合時間が未設定です。").Show() = DialogResult.Cancel Then
                '試合開始時間、試合終了始時間を入力してください。
                Me.MessageProvider.Messages("I0800", "試合開始時間、試合終了始時間を入力してください。").Show()
                ' Cancelling Q0015 stops the update before any data is exported or written.
                txt04.Focus()
                Exit Sub
            End If
        End If
        '/* 2023/10/15 ADD END    */
TIMECHECKJUMP:

        '********** 入力値チェック追加 2024/11/21 ここから **********
        'チーム表と試合結果の入力チェック
        If Not CheckMyTeamNo() Then
            ' As in add, CheckMyTeamNo runs after the time check on every path, including the
            ' forfeit jump.
            Exit Sub
        End If
        '********** 入力値チェック追加 2024/11/21 ここまで **********

        If Me.MessageProvider.Messages("Q0002").Show = DialogResult.Cancel Then
            ' Q0002 is the update confirmation, and Cancel leaves everything unchanged.
            Exit Sub
        End If
        Dim form As DataTable = New DataTable
        Dim score As DataTable = New DataTable
        ' Exported and reshaped exactly as in btnAdd_Click, so both paths send the service the
        ' same row layout, including the two win flag columns.
        form = Me.MappingProvider("Form").ExportDataTable

        '試合画面の表示の変更 2024/11/15 ここから
        form.Rows(0)("試合日") = form.Rows(0)("試合日").ToString.Substring(0, 4) + "/" +
                                 form.Rows(0)("試合日").ToString.Substring(4, 2) + "/" +
                                 form.Rows(0)("試合日").ToString.Substring(6, 2)
        '試合画面の表示の変更 2024/11/15 ここまで

        '勝敗 2015/02/10
        Dim senkoResult As String = String.Empty
        Dim kokoResult As String = String.Empty

        SetShohai(senkoResult, kokoResult)
        form.Columns.Add("先攻勝ち")
        form.Columns.Add("後攻勝ち")
        form.Rows(0)("先攻勝ち") = senkoResult
        form.Rows(0)("後攻勝ち") = kokoResult

        score = spd02.MappingProvider("Score").ExportDataTable

        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Every read and write below shares this one service instance and the one Transaction,
            ' so the history insert, the updates and the merges commit or roll back as one unit.
            Using svcData As SBE006Service = New SBE006Service

                '更新前に試合情報が存在するかをチェックする 2021/09/14 ここから
                Dim chkGameInfo As DataTable
                chkGameInfo = New DataTable

                ' Looks up the stored game by the number in txt01. If nothing comes back, the
                ' history archive, update and updateSensyuSeiseki are all skipped, but the kana,
                ' updateTdajyunhyo and updateSokuho steps after SENSYUJUMP still run.
                chkGameInfo = svcData.GetGameInfo(Integer.Parse(txt01.Value))

                '試合情報のデータが存在している場合は更新する 2021/09/14 ここまで

                If (Not chkGameInfo Is Nothing) AndAlso chkGameInfo.Rows.Count > 0 Then

                    '試合番号または試合日が変更されたとき、
                    '試合対戦記録データを退避する 2022/12/16 ここから

                    Dim dKensaku As DataTable
                    Dim dvKensaku As DataView

                    ' The archive is skipped only when txt01 equals txt02 and the stored 試合日
                    ' equals dat01 reformatted as yyyy/MM/dd. A change to either the number or the
                    ' date sends the code on to archive the records.
                    If txt01.Value = txt02.Value Then
                        If chkGameInfo.Rows(0)("試合日").ToString _
= dat01.Value.Substring(0, 4) + "/" +
dat01.Value.Substring(4, 2) + "/" +
dat01.Value.Substring(6, 2) Then

                            GoTo GAMEINFOJUMP
                        End If
                    End If

                    'ここまで
                    dKensaku = New DataTable
                    ' Loads every record and keeps only those whose 試合番号 matches txt01. The filter
                    ' text is built by string concatenation, so txt01 must hold a plain number for
                    ' the filter expression to parse.
                    dKensaku = svcData.GetRecord()
                    dvKensaku = dKensaku.DefaultView
                    dvKensaku.RowFilter = "試合番号 = " + txt01.Value
                    dKensaku = dvKensaku.ToTable

                    If (Not dKensaku Is Nothing) AndAlso dKensaku.Rows.Count > 0 Then

                        ' Taken before any columns are added, so the loops cover only the original
                        ' columns and never the new 後 ones.
                        Dim i As Integer = dKensaku.Columns.Count - 1
                        Dim sColumn As String = String.Empty
                        Dim idx As Integer

                        For j_Idx As Integer = 0 To dKensaku.Rows.Count - 1
                            For k_Idx As Integer = 0 To i
                                ' The columns are reshaped only during the first row's pass: each
                                ' original column X is renamed 前X and a matching 後X is appended.
                                ' For example, 試合番号, 試合日 and 先攻後攻 become 前試合番号, 前試合日 and 前先攻後攻,
                                ' followed by 後試合番号, 後試合日 and 後先攻後攻.
                                If j_Idx = 0 Then
                                    sColumn = dKensaku.Columns(k_Idx).ColumnName
                                    dKensaku.Columns(k_Idx).ColumnName = "前" + sColumn
                                    dKensaku.Columns.Add("後" + sColumn)
                                End If

                                ' Removes the one-character 前 prefix to recover the original
                                ' column name, which is used to pair each 前 value with its 後
                                ' column.
                                sColumn = dKensaku.Columns(k_Idx).ColumnName.Substring(1, dKensaku.Columns(k_Idx).ColumnName.Length - 1)
                                Select Case dKensaku.Columns(k_Idx).ColumnName
                                    Case "前試合番号"
                                        dKensaku.Rows(j_Idx)("後試合番号") = txt02.Value
                                    Case "前試合日"
                                        dKensaku.Rows(j_Idx)("後試合日") = dat01.Value.Substring(0, 4) + "/" +
                                   dat01.Value.Substring(4, 2) + "/" +
                                       dat01.Value.Substring(6, 2)
                                    ' In each row, 後試合番号 gets the new number from txt02 and 後試合日
                                    ' gets dat01 formatted as yyyy/MM/dd. Every other 後 column
                                    ' copies its 前 value as text.
                                    Case Else
                                        dKensaku.Rows(j_Idx)("後" + sColumn) = dKensaku.Rows(j_Idx)("前" + sColumn).ToString
                                End Select
                            Next
                        Next

                        ' Walks backwards so that removing a column does not shift the indexes
                        ' still to be visited; both 先攻後攻 columns are left out of the history row.
                        For idx = dKensaku.Columns.Count - 1 To 0 Step -1
                            If dKensaku.Columns(idx).ColumnName = "前先攻後攻" OrElse
                                dKensaku.Columns(idx).ColumnName = "後先攻後攻" Then
                                dKensaku.Columns.RemoveAt(idx)
                            End If

                        Next

                        '試合対戦記録データを退避します。
                        svcData.insertHis("1", "試合情報", dKensaku, Transaction)
                    End If
' The update always runs here when the game exists, whether or not the archive ran.
GAMEINFOJUMP:
                    '********** 試合テーブル更新機能追加_2024/11/21 ここから **********
                    svcData.update(Integer.Parse(txt01.Value), form.Rows(0), score, Transaction)
                    '試合番号または試合日が変更された場合のみ、選手成績を更新する

                    '若番合併した場合の選手成績の更新を行う 2024/02/24 ここから
                    If txt01.Value = txt02.Value Then
                        ' Player results are rewritten from the old number to the new number and
                        ' date only when the number or the date has changed, using the same test
                        ' as the archive step.
                        If chkGameInfo.Rows(0)("試合日").ToString _
= dat01.Value.Substring(0, 4) + "/" +
dat01.Value.Substring(4, 2) + "/" +
dat01.Value.Substring(6, 2) Then
                            GoTo SENSYUJUMP
                        End If
                    End If

                    svcData.updateSensyuSeiseki(Integer.Parse(txt01.Value), Integer.Parse(txt02.Value), dat01.Value.Substring(0, 4) + "/" +
                                       dat01.Value.Substring(4, 2) + "/" +
                                       dat01.Value.Substring(6, 2), Transaction)

                    '若番合併した場合の選手成績の更新を行う 2024/02/24 ここまで
                End If
' The rest runs for every update that reaches this point, even when no stored game was found.
SENSYUJUMP:
                Dim yakuinKanaTmp As DataTable
                yakuinKanaTmp = New DataTable

                form.Columns.Add("球審カナ")
                ' For each official field, the value is looked up in the kana table with a
                ' category: "1" for 球審, 一塁, 二塁, 三塁, 副審１ and 副審２, "2" for 記録 and "3" for 天候. The
                ' first row's 仮名 is copied in, and if nothing is found the added column stays
                ' empty.
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("球審").ToString, "1")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("球審カナ") = svcData.GetYakuinKana(form.Rows(0)("球審").ToString, "1").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("一塁カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("一塁").ToString, "1")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("一塁カナ") = svcData.GetYakuinKana(form.Rows(0)("一塁").ToString, "1").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("二塁カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("二塁").ToString, "1")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("二塁カナ") = svcData.GetYakuinKana(form.Rows(0)("二塁").ToString, "1").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("三塁カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("三塁").ToString, "1")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("三塁カナ") = svcData.GetYakuinKana(form.Rows(0)("三塁").ToString, "1").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("記録カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("記録").ToString, "2")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("記録カナ") = svcData.GetYakuinKana(form.Rows(0)("記録").ToString, "2").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("天候カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("天候").ToString, "3")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("天候カナ") = svcData.GetYakuinKana(form.Rows(0)("天候").ToString, "3").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("副審１カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("副審１").ToString, "1")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("副審１カナ") = svcData.GetYakuinKana(form.Rows(0)("副審１").ToString, "1").Rows(0)("仮名").ToString
                End If

                form.Columns.Add("副審２カナ")
                yakuinKanaTmp = svcData.GetYakuinKana(form.Rows(0)("副審２").ToString, "1")
                If (Not yakuinKanaTmp Is Nothing) AndAlso yakuinKanaTmp.Rows.Count > 0 Then
                    form.Rows(0)("副審２カナ") = svcData.GetYakuinKana(form.Rows(0)("副審２").ToString, "1").Rows(0)("仮名").ToString
                End If

                ' A copy of _FormDt with its 試合日 rewritten to yyyy/MM/dd, so both tables passed to
                ' the services below use the same date format as form.
                Dim updFormDt As DataTable = _FormDt.Copy
                updFormDt.Rows(0)("試合日") = updFormDt.Rows(0)("試合日").ToString.Substring(0, 4) + "/" +
                                         updFormDt.Rows(0)("試合日").ToString.Substring(4, 2) + "/" +
                                         updFormDt.Rows(0)("試合日").ToString.Substring(6, 2)

                '試合対戦テーブルの更新
                svcData.updateTdajyunhyo(form, updFormDt, Transaction)
                ' Both updateTdajyunhyo and updateTdajyunhyoSub receive the edited form together
                ' with that copy.
                svcData.updateTdajyunhyoSub(form, updFormDt, Transaction)

                '速報の内容を若番合併します。2021/09/16 ここから
                svcData.updateSokuho(Integer.Parse(txt01.Value), Integer.Parse(txt02.Value), form.Rows(0)("試合日").ToString, Transaction)
                '速報の内容を若番合併します。2021/09/16 ここまで

            End Using
            Me.Cursor = Cursors.Default
            Transaction.Commit()
            Me.Bodys.MoveFirst()
            SetGameInfoList()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider.Messages("E9012", ex.Message).Show()
            If Not Transaction Is Nothing Then Transaction.Rollback()
        End Try

    End Sub


    ''' <summary>
    ''' Unlike add and modify, this handler never calls Body.Verify. It uses _FormDt's 試合日,
    ''' reformatted, together with txt01 as the key for its lookups and deletes.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Body.ClearColor()
        Dim soku As DataTable = New DataTable
        Dim rec As DataTable = New DataTable
        Dim batr As DataTable = New DataTable
        Dim real As DataTable = New DataTable
        ' Assumes 試合日 holds at least eight characters in yyyyMMdd form; a shorter value makes
        ' Substring throw before any lookup runs.
        Dim strShiaiDate As String = _FormDt.Rows(0)("試合日").ToString.Substring(0, 4) + "/" +
                                _FormDt.Rows(0)("試合日").ToString.Substring(4, 2) + "/" +
                                _FormDt.Rows(0)("試合日").ToString.Substring(6, 2)

        Using svcData As SBE006Service = New SBE006Service
            ' These four lookups use their own short-lived service instance, outside the
            ' transaction, and their results decide both which warnings appear and which deletes
            ' run later.
            soku = svcData.GetSokuho(Integer.Parse(txt01.Value), strShiaiDate)
            rec = svcData.GetPlayerResult(Integer.Parse(txt01.Value))
            batr = svcData.GetBattingOrderList(Integer.Parse(txt01.Value), strShiaiDate)
            real = svcData.GetRealList(Integer.Parse(txt01.Value))
        End Using

        '********** 入力値チェック追加 2024/11/21 ここから **********
        'チーム表と試合結果の入力チェック
        If Not CheckMyTeamNo() Then
            ' The lookups above have already run even when this check stops the delete.
            Exit Sub
        End If
        '********** 入力値チェック追加 2024/11/21 ここまで **********

        '速報が登録されている場合は警告メッセージ
        If (Not soku Is Nothing) AndAlso soku.Rows.Count > 0 Then
            ' Each kind of dependent data that exists gets its own Q1015 warning, and Cancel on
            ' any of them aborts the whole delete.
            If Me.MessageProvider.Messages("Q1015", "速報", "速報").Show = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        '試合記録が登録されている場合は警告メッセージ
        If (Not rec Is Nothing) AndAlso rec.Rows.Count > 0 Then
            If Me.MessageProvider.Messages("Q1015", "記録", "記録").Show = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        '打順表が登録されている場合は警告メッセージ
        If (Not batr Is Nothing) AndAlso batr.Rows.Count > 0 Then
            If Me.MessageProvider.Messages("Q1015", "打順表", "打順表").Show = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        'リアルタイム入力が登録されていた場合は警告メッセージ 2022/01/15 ここから
        If (Not real Is Nothing) AndAlso real.Rows.Count > 0 Then
            If Me.MessageProvider.Messages("Q1015", "リアルタイム入力", "リアルタイム入力").Show = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        'リアルタイム入力が登録されていた場合は警告メッセージ 2022/01/15 ここまで

        If Me.MessageProvider.Messages("Q0004").Show = DialogResult.Cancel Then
            ' Q0004 is the final confirmation, and it is asked even when no dependent data was
            ' found.
            Exit Sub
        End If

        ' Begun only after every prompt has been answered, so cancelling at any point opens no
        ' transaction.
        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svcData As SBE006Service = New SBE006Service

                Dim dKensaku As DataTable
                Dim dvKensaku As DataView

                dKensaku = New DataTable
                ' Same filtering as in modify, but the 後 columns are added and left unfilled, and
                ' the history entry is written with "9" instead of "1".
                dKensaku = svcData.GetRecord()
                dvKensaku = dKensaku.DefaultView
                dvKensaku.RowFilter = "試合番号 = " + txt01.Value
                dKensaku = dvKensaku.ToTable

                If (Not dKensaku Is Nothing) AndAlso dKensaku.Rows.Count > 0 Then

                    Dim i As Integer = dKensaku.Columns.Count - 1
                    Dim sColumn As String = String.Empty
                    Dim idx As Integer

                    For idx = 0 To i
                        sColumn = dKensaku.Columns(idx).ColumnName
                        dKensaku.Columns(idx).ColumnName = "前" + sColumn
                        dKensaku.Columns.Add("後" + sColumn)
                    Next

                    ' Iterates backwards for the same reason as in modify: removing a column must
                    ' not shift the indexes still to be visited.
                    For idx = dKensaku.Columns.Count - 1 To 0 Step -1
                        If dKensaku.Columns(idx).ColumnName = "前先攻後攻" OrElse
                            dKensaku.Columns(idx).ColumnName = "後先攻後攻" Then
                            dKensaku.Columns.RemoveAt(idx)
                        End If
                    Next

                    '試合対戦記録データを退避します。
                    svcData.insertHis("9", "試合情報", dKensaku, Transaction)
                End If

                '============速報の存在チェック============
                If (Not soku Is Nothing) AndAlso soku.Rows.Count > 0 Then
                    ' Each dependent delete runs only if its earlier lookup returned rows, and all
                    ' of them come before the game row itself is deleted.
                    svcData.deleteSokuho(Integer.Parse(txt01.Value), strShiaiDate, Transaction)
                End If

                '============試合記録の存在チェック============
                If (Not rec Is Nothing) AndAlso rec.Rows.Count > 0 Then
                    svcData.deletePlayerResult(Integer.Parse(txt01.Value), Transaction)
                End If

                '============打順表の存在チェック============
                If (Not batr Is Nothing) AndAlso batr.Rows.Count > 0 Then
                    svcData.deleteBattingOrderList(Integer.Parse(txt01.Value), strShiaiDate, Transaction)
                End If

                'リアルタイム入力の存在チェック 2022/01/15 ここから
                If (Not real Is Nothing) AndAlso real.Rows.Count > 0 Then
                    svcData.deleteRealList(Integer.Parse(txt01.Value), Transaction)
                End If
                'リアルタイム入力の存在チェック 2022/01/15 ここまで

                svcData.delete(Integer.Parse(txt01.Value), Transaction)
            End Using
            ' A failure anywhere in the archive or the deletes goes to the handler below, which
            ' shows E9013 and rolls back, so the game and its dependents stay in place.
            Me.Cursor = Cursors.Default
            Transaction.Commit()
            Me.Bodys.MoveFirst()
            SetGameInfoList()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider.Messages("E9013", ex.Message).Show()
            If Not Transaction Is Nothing Then Transaction.Rollback()
        End Try
    End Sub
    '/* 2023/09/08 ADD END    */

End Class
