' Handles two kinds of action on the SBE006 game-information screen: bulk deletion of the games
' ticked in the game list (spd01), and two buttons that save the game being edited before opening
' a sub-screen (SBE006A or SBE006B). Deletion runs in two passes. A read-only pass probes each
' ticked game through SBE006Service for related flash, record, batting-order and real-time data,
' only to choose a confirmation message. A second pass, inside the form's Transaction, writes a
' history row, removes related data and deletes each game. The navigation buttons validate the
' score, own team and scoreboard, insert (Add mode) or update only when changed (Modify mode),
' reload the game, open the dialog and then switch Add mode to Modify. Every SBE006Service or
' SBE006BService instance is created for one block of work and disposed in a Finally.
Imports System.Windows.Forms
Imports NCCommonLib
Imports NC.Fx
Imports NC.Fx.Windows
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Imports System.Drawing

Partial Public Class SBE006
    Inherits AbsInputForm

    ''' <summary>
    ''' Nothing is written until the user accepts a prompt. A cancel at either confirmation returns
    ''' before any transaction is begun. An exception during the read-only pass escapes the handler,
    ''' because that pass has only Try/Finally.
    ''' </summary>
    Private Sub btn_SelectDel_Click(sender As Object, e As EventArgs) Handles btn_SelectDel.Click
        ' 一覧で「選択削除」にチェックが入っている試合を取得
        Dim dt As DataTable = spd01.MappingProvider.Item("GameInfoList").ExportDataTable()
        Dim dtSubForms As DataTable
        ' The row filter compares 選択削除 with the string 'True'. ToTable copies only the matching
        ' rows into dtSubForms, so both loops below work on that copy, not on the grid's live
        ' data.
        With dt.DefaultView
            .RowFilter() = "選択削除 = 'True'"
            dtSubForms = .ToTable()
        End With
        dt = Nothing

        ' 削除対象なし
        If IsNothing(dtSubForms) Then
            Return
        ElseIf dtSubForms.Rows.Count = 0 Then
            Return
        End If

        ' ↓削除対象データあり↓
        Dim gameNo As Integer = 0
        Dim gameDate As String = String.Empty

        ' Each existsXxx flag latches. Once any ticked game has rows of that kind, that query is
        ' skipped for the remaining games, since only the presence of at least one row matters for
        ' the prompt. Example: with three ticked games where only the first has flash data,
        ' GetSokuho runs once, while the other three queries run for each game until one of them
        ' finds rows.
        Dim dtSokuho As New DataTable
        Dim existsSokuho As Boolean = False
        Dim dtPlayerResult As New DataTable
        Dim existsPlayerResult As Boolean = False
        Dim dtBattingOrderList As New DataTable
        Dim existsBattingOrderList As Boolean = False
        Dim dtRealList As New DataTable
        Dim existsRealList As Boolean = False
        Dim svcItem As SBE006Service
        For row As Integer = 0 To dtSubForms.Rows.Count - 1
            ' The game number must parse as an integer. The game date is the first 10 characters
            ' of the 試合日 string, so that value's text must be at least 10 characters long or
            ' Substring throws.
            gameNo = Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString)
            gameDate = dtSubForms.Rows(row).Item("試合日").ToString.Substring(0, 10)

            ' A fresh service is created per game and disposed in Finally, even when one of the
            ' queries throws.
            svcItem = New SBE006Service

            Try
                If existsSokuho = False Then
                    dtSokuho = svcItem.GetSokuho(gameNo, gameDate)
                    If Not dtSokuho Is Nothing Then
                        If dtSokuho.Rows.Count > 0 Then
                            existsSokuho = True
                        End If
                    End If
                End If
                If existsPlayerResult = False Then
                    dtPlayerResult = svcItem.GetPlayerResult(gameNo)
                    If Not dtPlayerResult Is Nothing Then
                        If dtPlayerResult.Rows.Count > 0 Then
                            existsPlayerResult = True
                        End If
                    End If
                End If
                If existsBattingOrderList = False Then
                    dtBattingOrderList = svcItem.GetBattingOrderList(gameNo, gameDate)
                    If Not dtBattingOrderList Is Nothing Then
                        If dtBattingOrderList.Rows.Count > 0 Then
                            existsBattingOrderList = True
                        End If
                    End If
                End If
                If existsRealList = False Then
                    dtRealList = svcItem.GetRealList(gameNo)
                    If Not dtRealList Is Nothing Then
                        If dtRealList.Rows.Count > 0 Then
                            existsRealList = True
                        End If
                    End If
                End If
            Finally
                If Not svcItem Is Nothing Then
                    DirectCast(svcItem, IDisposable).Dispose()
                End If
            End Try
        Next

        ' Builds one line per kind of related data found, each ending in vbCrLf. If the string is
        ' still empty after Trim, no related data exists anywhere, and the plainer Q0004
        ' confirmation is used instead of Q0016.
        Dim strExistsTable As String = String.Empty
        If existsSokuho Then
            strExistsTable += "削除対象となっている試合情報の速報データが存在します。" & vbCrLf
        End If
        If existsPlayerResult Then
            strExistsTable += "削除対象となっている試合情報の記録データが存在します。" & vbCrLf
        End If
        If existsBattingOrderList Then
            strExistsTable += "削除対象となっている試合情報の打順表データが存在します。" & vbCrLf
        End If
        If existsRealList Then
            strExistsTable += "削除対象となっているリアルタイム入力データが存在します。" & vbCrLf
        End If
        If Not String.IsNullOrEmpty(strExistsTable.Trim()) Then
            ' Q0016 is shown with the collected lines plus "削除" as its parameter. Cancel aborts
            ' before any transaction starts.
            If Me.MessageProvider.Item("Q0016", strExistsTable + "削除").Show() = DialogResult.Cancel Then
                Return
            End If
        Else
            If Me.MessageProvider.Item("Q0004").Show() = DialogResult.Cancel Then
                Return
            End If
        End If
        ' ↑チェックここまで↑

        ' 削除処理
        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim svc As SBE006Service

            ' One service instance serves every game in the delete pass and is disposed in the
            ' inner Finally before Commit or the Catch runs.
            svc = New SBE006Service
            Try
                For row As Integer = 0 To dtSubForms.Rows.Count - 1
                    gameNo = Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString)
                    gameDate = dtSubForms.Rows(row).Item("試合日").ToString.Substring(0, 10)

                    ' 履歴テーブルに新規登録
                    Dim dtRecord As New DataTable
                    ' GetRecord is fetched again for each game and narrowed in memory with a row
                    ' filter on 試合番号. dtRecord ends up holding only this game's rows.
                    dtRecord = svc.GetRecord()
                    With dtRecord.DefaultView
                        .RowFilter = "試合番号 = " + gameNo.ToString
                        dtRecord = .ToTable
                    End With
                    If Not dtRecord Is Nothing Then
                        If dtRecord.Rows.Count > 0 Then
                            ' Renames every original column to 前 + name and appends an empty
                            ' column 後 + name. The bound field is fixed before the loop, so the
                            ' appended columns are not visited. Example: columns A, B become 前A,
                            ' 前B, 後A, 後B, with the 後 columns holding no values for the deleted
                            ' game.
                            Dim field As Integer = dtRecord.Columns.Count - 1
                            Dim ColumnNameImae As String = String.Empty

                            For fld As Integer = 0 To field
                                ColumnNameImae = dtRecord.Columns(fld).ColumnName
                                dtRecord.Columns(fld).ColumnName = "前" + ColumnNameImae
                                dtRecord.Columns.Add("後" + ColumnNameImae)
                            Next

                            ' Walks backwards so that RemoveAt does not shift columns not yet
                            ' visited. Only the 前先攻後攻 and 後先攻後攻 pair is dropped. Every other
                            ' before/after pair goes to the history insert.
                            For col As Integer = dtRecord.Columns.Count - 1 To 0 Step -1
                                If dtRecord.Columns(col).ColumnName = "前先攻後攻" Then
                                    dtRecord.Columns.RemoveAt(col)
                                ElseIf dtRecord.Columns(col).ColumnName = "後先攻後攻" Then
                                    dtRecord.Columns.RemoveAt(col)
                                End If
                            Next

                            ' insertHis receives the reshaped table under the shared Transaction.
                            ' This is skipped when the game has no 試合情報 row.
                            svc.insertHis("9", "試合情報", dtRecord, Transaction)
                        End If
                    End If
                    ' 履歴テーブルに新規登録ここまで

                    dtSokuho = svc.GetSokuho(gameNo, gameDate)
                    ' 速報データがある場合
                    If Not dtSokuho Is Nothing Then
                        ' Unlike the scan pass, each related kind is queried again for every game.
                        ' Its delete runs only when that game actually has rows, so games without
                        ' such data make no delete call for it.
                        If dtSokuho.Rows.Count > 0 Then
                            ' The game number is parsed again from the same dtSubForms row, so it
                            ' equals gameNo.
                            svc.deleteSokuho(Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString), gameDate, Transaction)
                        End If
                    End If
                    dtPlayerResult = svc.GetPlayerResult(gameNo)
                    ' 記録データがある場合
                    If Not dtPlayerResult Is Nothing Then
                        If dtPlayerResult.Rows.Count > 0 Then
                            svc.deletePlayerResult(Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString), Transaction)
                        End If
                    End If
                    dtBattingOrderList = svc.GetBattingOrderList(gameNo, gameDate)
                    ' 打順表データがある場合
                    If Not dtBattingOrderList Is Nothing Then
                        If dtBattingOrderList.Rows.Count > 0 Then
                            svc.deleteBattingOrderList(Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString), gameDate, Transaction)
                        End If
                    End If
                    dtRealList = svc.GetRealList(gameNo)
                    ' リアルデータがある場合
                    If Not dtRealList Is Nothing Then
                        If dtRealList.Rows.Count > 0 Then
                            svc.deleteRealList(Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString), Transaction)
                        End If
                    End If
                    ' The game row itself is deleted last and unconditionally, after its history
                    ' copy and every related kind of data have been handled.
                    svc.delete(Integer.Parse(dtSubForms.Rows(row).Item("試合番号").ToString), Transaction)
                Next
            Finally
                If Not svc Is Nothing Then
                    DirectCast(svc, IDisposable).Dispose()
                End If
            End Try
            ' The cursor is restored before Commit. The Catch restores it too, for failures raised
            ' anywhere in the block.
            Me.Cursor = Cursors.Default

            Transaction.Commit()

            ' After a successful commit, the body moves to its first record and SetGameInfoList
            ' rebuilds the list, so the deleted games disappear from spd01.
            Me.Bodys.MoveFirst()
            SetGameInfoList()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Any failure in the delete pass, including a parse error, shows E9013 with the
            ' exception text and rolls back every history insert and delete made so far.
            Me.MessageProvider.Item("E9013", ex.Message).Show()
            If Not Transaction Is Nothing Then
                Transaction.Rollback()
            End If
        End Try
    End Sub

#Region "チーム戦略入力へボタンクリック"
    ''' <summary>
    ''' Saves the game on screen if needed, then opens SBE006A for the game number in txt01. The
    ''' order is fixed: validate, save (Add) or save-if-changed (Modify), reload, open the dialog,
    ''' then adjust mode and buttons.
    ''' </summary>
    Private Sub btn01_Click(sender As Object, e As EventArgs) Handles btn01.Click
        Dim dt As DataTable
        Dim gameDate As String
        Dim shohai1 As String
        Dim shohai2 As String
        Dim dtScore As DataTable
        Dim svcItem As SBE006Service

        ' スコアデータチェック
        If ScoreCheck() = False Then
            ' エラーの場合
            MessageProvider.Item("E0036", "数値, X, x のいずれかを入力してください。").Show()
        Else
            ' 自チームチェック
            If CheckMyTeamNo() = False Then
                Return
            End If
            ' スコアデータチェック（先攻・後攻）
            If Not spd02.Verify(True) Then
                Return
            End If

            ' There is no Case Else. In any other CrudMode, the handler skips saving and goes
            ' straight to the reload and the dialog.
            Select Case CrudMode

                ' 登録モードの場合
                Case FxForm.CrudModeArgs.Add
                    ' Add mode always saves before the dialog opens. Cancel at Q0015 aborts
                    ' everything.
                    If Me.MessageProvider.Item("Q0015", "試合情報を登録して、" + btn01.Text + "画面を開きます。").Show() = DialogResult.Cancel Then
                        Return
                    End If
                    Body.ClearColor()
                    ' 表示中のBody点検Verify
                    If Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
                        ' 試合情報を登録
                        Dim gameInsertData As New DataTable
                        ' The Form mapping is exported as a table whose first row is the game
                        ' being entered. Only row 0 is used.
                        gameInsertData = Me.MappingProvider.Item("Form").ExportDataTable()

                        ' 試合日 must be at least 8 characters. Characters 1-4, 5-6 and 7-8 are
                        ' joined with slashes, so a value ABCDEFGH becomes ABCD/EF/GH before
                        ' insert.
                        gameInsertData.Rows(0).Item("試合日") = gameInsertData.Rows(0).Item("試合日").ToString.Substring(0, 4) + "/" +
                            gameInsertData.Rows(0).Item("試合日").ToString.Substring(4, 2) + "/" +
                            gameInsertData.Rows(0).Item("試合日").ToString.Substring(6, 2)
                        shohai1 = String.Empty
                        shohai2 = String.Empty
                        ' Both strings start empty. Whatever values they hold after SetShohai are
                        ' written into the two added columns 先攻勝ち and 後攻勝ち of row 0.
                        SetShohai(shohai1, shohai2)
                        gameInsertData.Columns.Add("先攻勝ち")
                        gameInsertData.Columns.Add("後攻勝ち")
                        gameInsertData.Rows(0).Item("先攻勝ち") = shohai1
                        gameInsertData.Rows(0).Item("後攻勝ち") = shohai2
                        dtScore = New DataTable
                        dtScore = spd02.MappingProvider.Item("Score").ExportDataTable()
                        ' 登録処理処理
                        If Not Transaction Is Nothing Then
                            Transaction.BeginTransaction()
                        End If
                        Me.Cursor = Cursors.WaitCursor
                        Try
                            svcItem = New SBE006Service
                            Try
                                ' insert receives the single form row and the exported score table
                                ' under the Transaction begun just above.
                                svcItem.insert(gameInsertData.Rows(0), dtScore, Transaction)
                            Finally
                                If Not svcItem Is Nothing Then
                                    DirectCast(svcItem, IDisposable).Dispose()
                                End If
                            End Try
                            Me.Cursor = Cursors.Default
                            Transaction.Commit()

                            SetGameInfoList()
                        Catch ex As Exception
                            Me.Cursor = Cursors.Default
                            ' A failed insert shows E9011, rolls back and returns, so the dialog
                            ' never opens for a game that was not saved.
                            Me.MessageProvider.Item("E9011", ex.Message).Show()
                            If Not Transaction Is Nothing Then
                                Transaction.Rollback()
                            End If
                            Return
                        End Try

                    Else
                        ' A failed body verification returns with nothing saved.
                        Return
                    End If

                    ' 修正モードの場合
                Case FxForm.CrudModeArgs.Modify
                    ' chkFlg stays True only if every form column matches _FormDt row 0 and both
                    ' scoreboard rows match _ScoreDT rows 0 and 1. Values are compared as strings.
                    ' When nothing differs, the prompt and the update are skipped and the dialog
                    ' opens directly.
                    Dim chkFlg As Boolean = True

                    Dim gameUpdateData As DataTable = Me.MappingProvider.Item("Form").ExportDataTable()
                    Dim scoreData As DataTable = spd02.MappingProvider.Item("Score").ExportDataTable()
                    Dim col As Integer
                    Dim Sco As Integer

                    ' Bodyの情報と初期表示時の情報を比較する
                    For col = 0 To gameUpdateData.Columns.Count - 1
                        ' Columns are compared by position, so _FormDt must have at least as many
                        ' columns as the export, in the same order. The first difference exits the
                        ' loop.
                        If gameUpdateData.Rows(0)(col).ToString = _FormDt.Rows(0)(col).ToString Then
                        Else
                            chkFlg = False
                            Exit For
                        End If
                    Next

                    ' Bodyの情報と初期表示時のスコアボード情報を比較する
                    If chkFlg = True Then
                        ' For each scoreboard column, row 0 and then row 1 are checked. Either
                        ' mismatch ends the comparison. Both tables need at least two rows.
                        For Sco = 0 To scoreData.Columns.Count - 1
                            If scoreData.Rows(0)(Sco).ToString = _ScoreDT.Rows(0)(Sco).ToString Then
                            Else
                                chkFlg = False
                                Exit For
                            End If
                            If scoreData.Rows(1)(Sco).ToString = _ScoreDT.Rows(1)(Sco).ToString Then
                            Else
                                chkFlg = False
                                Exit For
                            End If
                        Next
                    End If

                    ' 変更部分に修正が入っている場合
                    If chkFlg = False Then
                        ' Changed data follows the same confirm, verify, date reshaping and
                        ' win-column steps as Add mode, but ends in update instead of insert.
                        If Me.MessageProvider.Item("Q0015", "試合情報を登録して、" + btn01.Text + "画面を開きます。").Show() = DialogResult.Cancel Then
                            Return
                        End If
                        Body.ClearColor()
                        ' 表示中のBody点検Verify
                        If Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
                            ' 試合情報を登録
                            gameUpdateData.Rows(0).Item("試合日") = gameUpdateData.Rows(0).Item("試合日").ToString.Substring(0, 4) + "/" +
                                gameUpdateData.Rows(0).Item("試合日").ToString.Substring(4, 2) + "/" +
                                gameUpdateData.Rows(0).Item("試合日").ToString.Substring(6, 2)
                            shohai1 = String.Empty
                            shohai2 = String.Empty
                            SetShohai(shohai1, shohai2)
                            gameUpdateData.Columns.Add("先攻勝ち")
                            gameUpdateData.Columns.Add("後攻勝ち")
                            gameUpdateData.Rows(0).Item("先攻勝ち") = shohai1
                            gameUpdateData.Rows(0).Item("後攻勝ち") = shohai2
                            ' 変更処理
                            If Not Transaction Is Nothing Then
                                Transaction.BeginTransaction()
                            End If
                            Me.Cursor = Cursors.WaitCursor
                            Try
                                svcItem = New SBE006Service
                                Try
                                    ' The update is keyed by txt01 parsed as an integer and runs
                                    ' under the same Transaction as the Commit below.
                                    svcItem.update(Integer.Parse(Me.txt01.Value), gameUpdateData.Rows(0), scoreData, Transaction)
                                Finally
                                    If Not svcItem Is Nothing Then
                                        DirectCast(svcItem, IDisposable).Dispose()
                                    End If
                                End Try
                                Me.Cursor = Cursors.Default
                                Transaction.Commit()

                                SetGameInfoList()
                            Catch ex As Exception
                                Me.Cursor = Cursors.Default
                                ' A failed update shows E9012, rolls back and returns, so the
                                ' dialog does not open.
                                Me.MessageProvider.Item("E9012", ex.Message).Show()
                                If Not Transaction Is Nothing Then
                                    Transaction.Rollback()
                                End If
                                Return
                            End Try
                        Else
                            Return
                        End If
                    End If
            End Select


            ' チーム戦略入力画面

            ' 再度画面をロードする
            ' 試合情報のデータを取得
            Dim svc As SBE006Service
            ' The game is reloaded by number after any save, so the form shows stored values.
            ' After SetFormData, cells (2,1) and (3,1) of spd02 are locked until the CanTeamEdit
            ' step below.
            svc = New SBE006Service
            Try
                dt = svc.GetGameInfo(Integer.Parse(txt01.Value))
            Finally
                If Not svc Is Nothing Then
                    DirectCast(svc, IDisposable).Dispose()
                End If
            End Try
            If Not dt Is Nothing Then
                If dt.Rows.Count > 0 Then
                    SetFormData(dt)
                    DirectCast(spd02, FxSpread.Spread).Cells(2, 1).Edit = False
                    DirectCast(spd02, FxSpread.Spread).Cells(3, 1).Edit = False
                End If
            End If

            ' チーム戦略入力画面オープン
            Using f As New SBE006A(Integer.Parse(txt01.Value))
                f.ShowDialog(Me)
            End Using

            ' 新規モードの場合
            If CrudMode = FxForm.CrudModeArgs.Add Then

                'チーム戦略入力へ、記録候補選手一覧、対戦成績入力へ、リアルタイム入力へ、
                '選択削除、登録、削除ボタン状態を変更する
                btnAdd.Enabled = False
                btn_SelectDel.Enabled = False
                btnModify.Enabled = True
                btnDelete.Enabled = True

                ' 修正モードへ入る
                CrudMode = FxForm.CrudModeArgs.Modify

            End If

            ' 入力モードEditを制御する
            gameDate = String.Empty
            ' The lock set after the reload is replaced by the CanTeamEdit result for both cells.
            DirectCast(spd02, FxSpread.Spread).Cells(2, 1).Edit = CanTeamEdit(gameDate)
            DirectCast(spd02, FxSpread.Spread).Cells(3, 1).Edit = CanTeamEdit(gameDate)

        End If
    End Sub
#End Region

#Region "速報入力へボタンクリック"
    ''' <summary>
    ''' Follows the same flow as btn01_Click but opens SBE006B. In Modify mode the save also calls
    ''' updateSokuho, and after the dialog closes the list's check column is refreshed from
    ''' SBE006BService.
    ''' </summary>
    Private Sub btn02_Click(sender As Object, e As EventArgs) Handles btn02.Click
        Dim dt As DataTable
        Dim gameDate As String
        Dim shohai1 As String
        Dim shohai2 As String
        Dim dtScore As DataTable
        Dim svcItem As SBE006Service

        If ScoreCheck() = False Then
            MessageProvider.Item("E0036", "数値, X, x のいずれかを入力してください。").Show()
        Else
            ' 自チームチェック
            If CheckMyTeamNo() = False Then
                Return
            End If
            ' スコアデータチェック（先攻・後攻）
            If Not spd02.Verify(True) Then
                Return
            End If

            Select Case CrudMode

                ' 登録モードの場合
                Case FxForm.CrudModeArgs.Add
                    ' Add mode: confirm with Q0015, then verify, insert and commit before the
                    ' dialog opens, exactly as in btn01_Click.
                    If Me.MessageProvider.Item("Q0015", "試合情報を登録して、" + btn02.Text + "画面を開きます。").Show() = DialogResult.Cancel Then
                        Return
                    End If
                    Body.ClearColor()
                    ' 表示中のBody点検Verify
                    If Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
                        ' 試合情報を登録
                        Dim gameInsertData As New DataTable
                        gameInsertData = Me.MappingProvider.Item("Form").ExportDataTable()

                        ' Requires an 試合日 value of at least 8 characters. ABCDEFGH is stored as
                        ' ABCD/EF/GH.
                        gameInsertData.Rows(0).Item("試合日") = gameInsertData.Rows(0).Item("試合日").ToString.Substring(0, 4) + "/" +
                            gameInsertData.Rows(0).Item("試合日").ToString.Substring(4, 2) + "/" +
                            gameInsertData.Rows(0).Item("試合日").ToString.Substring(6, 2)
                        shohai1 = String.Empty
                        shohai2 = String.Empty
                        SetShohai(shohai1, shohai2)
                        gameInsertData.Columns.Add("先攻勝ち")
                        gameInsertData.Columns.Add("後攻勝ち")
                        gameInsertData.Rows(0).Item("先攻勝ち") = shohai1
                        gameInsertData.Rows(0).Item("後攻勝ち") = shohai2
                        dtScore = New DataTable
                        dtScore = spd02.MappingProvider.Item("Score").ExportDataTable()
                        ' 登録処理
                        If Not Transaction Is Nothing Then
                            Transaction.BeginTransaction()
                        End If
                        Me.Cursor = Cursors.WaitCursor
                        Try
                            svcItem = New SBE006Service
                            Try
                                ' The insert and the Commit that follows make the game row exist
                                ' before SBE006B opens for it.
                                svcItem.insert(gameInsertData.Rows(0), dtScore, Transaction)
                            Finally
                                If Not svcItem Is Nothing Then
                                    DirectCast(svcItem, IDisposable).Dispose()
                                End If
                            End Try
                            Me.Cursor = Cursors.Default
                            Transaction.Commit()

                            SetGameInfoList()
                        Catch ex As Exception
                            Me.Cursor = Cursors.Default
                            Me.MessageProvider.Item("E9011", ex.Message).Show()
                            If Not Transaction Is Nothing Then
                                Transaction.Rollback()
                            End If
                            Return
                        End Try
                    Else
                        Return
                    End If

                ' 修正モードの場合
                Case FxForm.CrudModeArgs.Modify
                    Dim chkFlg As Boolean = True

                    Dim gameUpdateData As DataTable = Me.MappingProvider.Item("Form").ExportDataTable()
                    Dim scoreData As DataTable = spd02.MappingProvider.Item("Score").ExportDataTable()
                    Dim col As Integer
                    Dim Sco As Integer

                    ' Bodyの情報と初期表示時の情報を比較する
                    For col = 0 To gameUpdateData.Columns.Count - 1
                        ' Same positional string comparison against the _FormDt snapshot as in
                        ' btn01_Click. Any difference forces a save.
                        If gameUpdateData.Rows(0)(col).ToString = _FormDt.Rows(0)(col).ToString Then
                        Else
                            chkFlg = False
                            Exit For
                        End If
                    Next

                    ' Bodyの情報と初期表示時のスコアボード情報を比較する
                    If chkFlg = True Then
                        For Sco = 0 To scoreData.Columns.Count - 1
                            ' Both scoreboard rows are compared against _ScoreDT column by column,
                            ' and the first mismatch stops the loop.
                            If scoreData.Rows(0)(Sco).ToString = _ScoreDT.Rows(0)(Sco).ToString Then
                            Else
                                chkFlg = False
                                Exit For
                            End If
                            If scoreData.Rows(1)(Sco).ToString = _ScoreDT.Rows(1)(Sco).ToString Then
                            Else
                                chkFlg = False
                                Exit For
                            End If
                        Next
                    End If

                    ' 変更部分に修正が入っている場合
                    If chkFlg = False Then
                        If Me.MessageProvider.Item("Q0015", "試合情報を登録して、" + btn02.Text + "画面を開きます。").Show() = DialogResult.Cancel Then
                            Return
                        End If
                        Body.ClearColor()
                        ' 表示中のBody点検Verify
                        If Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
                            ' 試合情報を登録
                            gameUpdateData.Rows(0).Item("試合日") = gameUpdateData.Rows(0).Item("試合日").ToString.Substring(0, 4) + "/" +
                                gameUpdateData.Rows(0).Item("試合日").ToString.Substring(4, 2) + "/" +
                                gameUpdateData.Rows(0).Item("試合日").ToString.Substring(6, 2)
                            shohai1 = String.Empty
                            shohai2 = String.Empty
                            SetShohai(shohai1, shohai2)
                            gameUpdateData.Columns.Add("先攻勝ち")
                            gameUpdateData.Columns.Add("後攻勝ち")
                            gameUpdateData.Rows(0).Item("先攻勝ち") = shohai1
                            gameUpdateData.Rows(0).Item("後攻勝ち") = shohai2
                            ' 変更処理
                            If Not Transaction Is Nothing Then
                                Transaction.BeginTransaction()
                            End If
                            Try
                                svcItem = New SBE006Service
                                Try
                                    ' update and updateSokuho share one Transaction, so the game
                                    ' row and its flash data commit or roll back together.
                                    svcItem.update(Integer.Parse(Me.txt01.Value), gameUpdateData.Rows(0), scoreData, Transaction)
                                    ' updateSokuho receives txt01 and txt02 as integers, plus 試合日
                                    ' already reshaped to the slash form a few lines above.
                                    svcItem.updateSokuho(Integer.Parse(Me.txt01.Value), Integer.Parse(Me.txt02.Value), gameUpdateData.Rows(0).Item("試合日").ToString, Transaction)
                                Finally
                                    If Not svcItem Is Nothing Then
                                        DirectCast(svcItem, IDisposable).Dispose()
                                    End If
                                End Try
                                Me.Cursor = Cursors.Default
                                Transaction.Commit()

                                SetGameInfoList()
                            Catch ex As Exception
                                Me.Cursor = Cursors.Default
                                ' On failure, E9012 is shown, both updates are rolled back, and
                                ' the handler returns before the dialog opens.
                                Me.MessageProvider.Item("E9012", ex.Message).Show()
                                If Not Transaction Is Nothing Then
                                    Transaction.Rollback()
                                End If
                                Return
                            End Try
                        Else
                            Return
                        End If
                    End If
            End Select

            ' 速報入力画面

            ' 再度画面をロードする
            ' 試合情報のデータを取得
            Dim svc As SBE006Service
            svc = New SBE006Service
            Try
                ' The reload and the cell locking match btn01_Click, so SBE006B opens with the
                ' stored values.
                dt = svc.GetGameInfo(Integer.Parse(txt01.Value))
            Finally
                If Not svc Is Nothing Then
                    DirectCast(svc, IDisposable).Dispose()
                End If
            End Try
            If Not dt Is Nothing Then
                If dt.Rows.Count > 0 Then
                    SetFormData(dt)
                    DirectCast(spd02, FxSpread.Spread).Cells(2, 1).Edit = False
                    DirectCast(spd02, FxSpread.Spread).Cells(3, 1).Edit = False
                End If
            End If

            ' 速報入力画面オープン
            Using f As New SBE006B(Integer.Parse(txt01.Value))
                f.ShowDialog(Me)
            End Using

            ' 新規モードの場合
            If CrudMode = FxForm.CrudModeArgs.Add Then

                'チーム戦略入力へ、記録候補選手一覧、対戦成績入力へ、リアルタイム入力へ、
                '選択削除、登録、削除ボタン状態を変更する
                btnAdd.Enabled = False
                btn_SelectDel.Enabled = False
                btnModify.Enabled = True
                btnDelete.Enabled = True

                ' 修正モードへ入る
                CrudMode = FxForm.CrudModeArgs.Modify

            End If

            ' 入力モードEditを制御する
            gameDate = String.Empty
            ' CanTeamEdit again decides the edit state of both cells, replacing the lock set after
            ' the reload.
            DirectCast(spd02, FxSpread.Spread).Cells(2, 1).Edit = CanTeamEdit(gameDate)
            DirectCast(spd02, FxSpread.Spread).Cells(3, 1).Edit = CanTeamEdit(gameDate)


            '' 'OnFormLoad'と同じ処理をする
            dt = New DataTable
            Dim svcB As SBE006BService
            svcB = New SBE006BService
            Try
                ' The check result is looked up by txt01.Text parsed as an integer, after the
                ' dialog has closed, so it reflects whatever SBE006B stored.
                dt = svcB.getCheckResult(Integer.Parse(txt01.Text()))
            Finally
                If Not svcB Is Nothing Then
                    DirectCast(svcB, IDisposable).Dispose()
                End If
            End Try

            ' 取得データがあればリストにチェックをいれる
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 AndAlso dt.Rows(0)("チェック") IsNot Nothing AndAlso dt.Rows(0)("試合番号") IsNot Nothing Then
                ' Only the first result row is used. Column 0 of the list holds
                ' the game number, and column 4 receives the チェック value.
                With spd01
                    ' 試合一覧
                    For row As Integer = 0 To .Rows.Count - 1
                        ' The match compares the game number as strings against column 0. Every
                        ' list row with that number receives the value, not just the first match.
                        If dt.Rows(0)("試合番号").ToString = .Cells(row, 0).Value.ToString Then
                            .Cells(row, 4).Value = dt.Rows(0)("チェック").ToString
                        End If
                    Next row
                End With
            End If
            ' 'OnFormLoad'と同じ処理をする終わり
        End If

    End Sub
#End Region


#Region " フォーム部品宣言 "

#End Region

End Class
