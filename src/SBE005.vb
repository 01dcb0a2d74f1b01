' Windows form that maintains one team's player roster: it lists the team's players in a grid,
' loads a clicked row into the input boxes, and adds, updates or deletes a player through
' SBE005Service. Each write is bracketed by the form's single FxTransaction, which is begun before
' the service calls and then committed or rolled back. After a successful write, SetPlayerList
' reloads the grid. Updating a player also carries the old uniform number over to the new one in
' stored batting orders, results and live reports, and writes a before/after history row when the
' number, name or total-record number changed. Field verifiers limit each box by its Shift_JIS
' byte count, and an Excel dialog handles bulk import and export.
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows.Forms.MessageBoxEx
Imports NC.Fx.Utilities.Message

Public Class SBE005
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' Shared by the add, modify and delete handlers. Each handler begins it, passes it to every
    ''' service write, and commits it on success or rolls it back in the Catch, so one button press
    ''' is all-or-nothing.
    ''' </summary>
    Dim Transaction As New NC.Fx.Data.FxTransaction
    ''' <summary>
    ''' Team number kept as text; each service call that needs it parses it with Integer.Parse.
    ''' </summary>
    Dim _TeamNo As String
    Dim _TeamNm As String
    ''' <summary>
    ''' Setting that decides whether the input boxes are emptied after a successful add or update;
    ''' the comparison later is case-sensitive against "True".
    ''' </summary>
    Dim _Header_Clear As String = NCCommonLib.AppSettings.Instance.Header_Clear 'ﾍｯﾀﾞｰ項目クリア

    Public Sub New(ByVal teamNo As String, ByVal teamNm As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        txt01.BackColor = Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        ' Both boxes get the required-field background colour; the other boxes keep their default.
        txt02.BackColor = Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        _TeamNo = teamNo
        _TeamNm = teamNm
        ' A missing or empty setting becomes "FALSE", which never equals "True", so by default the
        ' inputs are kept after add and update.
        If String.IsNullOrEmpty(_Header_Clear) Then
            _Header_Clear = "FALSE"
        End If
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' The team labels are filled from the constructor arguments here, and the grid load below
        ' parses the label, so the team number must be numeric text.
        lbl08.Value = _TeamNo
        lbl09.Value = _TeamNm
        Me._helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBE005
        Me.Text = "選手の登録"
        spd01.HorizontalScroll.Visible = False
        spd01.NofocuseSelectBackColor = Color.FromName(NCCommonLib.AppSettings.Instance.SpreadSelectedColor)
        ' Fills the grid only after the form and labels are ready, because SetPlayerList also
        ' decides which buttons are enabled.
        SetPlayerList(Integer.Parse(lbl08.Value))
    End Sub

    ''' <summary>
    ''' 選手一覧をセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetPlayerList(ByVal teamNo As Integer)
        ' The same variable is reused for two queries: first this team's players ordered by "背番号",
        ' then all players.
        Dim dt As DataTable
        Using svc As New SBE005Service
            dt = svc.GetPlayerList(teamNo, "背番号")
        End Using
        ' データを取得します
        btnModify.Enabled = (dt IsNot Nothing AndAlso dt.Rows.Count > 0)
        btnDelete.Enabled = (dt IsNot Nothing AndAlso dt.Rows.Count > 0)

        spd01.MappingProvider.Item("PlayerList").Import(dt)
        txt01.Focus()

        ' CSV output depends on whether any player exists in any team, not just this team.
        Using svc As New SBE005Service
            dt = svc.GetPlayerListAll()
        End Using
        ' データを取得します
        btnCSVOutput.Enabled = (dt IsNot Nothing AndAlso dt.Rows.Count > 0)
    End Sub

    ''' <summary>
    ''' スプレッドセルクリックイベント
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub spd01_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellClick
        ' Copies grid columns 1 to 5, 7 and 8 into the inputs. Column 6 is not shown in a box; the
        ' update and delete handlers read it straight from the grid as the record key.
        txt01.Value = spd01.Cells(e.Row, 1).Value.ToString
        txt02.Value = spd01.Cells(e.Row, 2).Value.ToString
        txt03.Value = spd01.Cells(e.Row, 3).Value.ToString
        txt04.Value = spd01.Cells(e.Row, 4).Value.ToString
        txtFirstName.Value = spd01.Cells(e.Row, 7).Value.ToString
        txtLastName.Value = spd01.Cells(e.Row, 8).Value.ToString
        grp01.Value = spd01.Cells(e.Row, 5).Value.ToString
        txt01.Focus()
    End Sub

    ''' <summary>
    ''' 通算成績番号テキストボックス離脱イベント(NC)
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub txt04_Leave(sender As Object, e As EventArgs) Handles txt04.Leave
        ' Normalises a numeric entry before focus moves, for example "007" becomes "7"; text that
        ' does not parse is left as typed for the verifier to judge.
        Dim TotalNo As Integer = 0
        If Integer.TryParse(txt04.Value, TotalNo) = True Then
            txt04.Value = TotalNo.ToString
        End If

        '次項目設定
        If (spd01.SelectedRecordIndex >= 0) Then
            btnModify.Focus()
        Else
            btnAdd.Focus()
        End If
    End Sub

    ''' <summary>
    ''' 背番号のVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub txt01_Verifing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt01.Verifing
        ' The limit counts Shift_JIS bytes, not characters: "12" is 2 bytes and passes, while the
        ' full-width "１２" is 4 bytes and is rejected. Cancelling keeps focus in the box.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt01.Value) > 3 Then
            txt01.SetError(Me.MessageProvider("E0019", "3"))
            e.Cancel = True
            Return
        End If

    End Sub

    ''' <summary>
    ''' 選手名のVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub txt02_Verifing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt02.Verifing
        ' 20 bytes allows 20 half-width or 10 full-width characters.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 20 Then
            txt02.SetError(Me.MessageProvider("E0019", "20"))
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' 選手名(フリガナ)のVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub txt03_Verifing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt03.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt03.Value) > 20 Then
            txt03.SetError(Me.MessageProvider("E0019", "20"))
            e.Cancel = True
            Return
        End If
    End Sub

    Private Sub txtFirstNAME_Verifing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtFirstName.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txtFirstName.Value) > 20 Then
            txtFirstName.SetError(Me.MessageProvider("E0019", "20"))
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Sets the input mode to alphanumeric whenever the box gets focus.
    ''' </summary>
    Private Sub txtLastName_GotFocus(sender As Object, e As System.EventArgs)
        '背景色無しの為IMEモードを英数モードに設定
        txtLastName.ImeMode = Windows.Forms.ImeMode.Alpha
    End Sub

    Private Sub txtLASTNAME_Verifing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtLastName.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txtLastName.Value) > 20 Then
            txtLastName.SetError(Me.MessageProvider("E0019", "20"))
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' 通算成績番号のVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub txt04_Verifing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txt04.Verifing
        ' Normalises before measuring, so leading zeros do not count towards the limit:
        ' "0000000012" (10 bytes) becomes "12" and passes.
        Dim TotalNo As Integer = 0
        If Integer.TryParse(txt04.Value, TotalNo) = True Then
            txt04.Value = TotalNo.ToString
        End If

        ' 9 bytes caps the number at 999999999. A 10-digit integer such as 2147483647 parses but
        ' is rejected here.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt04.Value) > 9 Then
            txt04.SetError(Me.MessageProvider("E0019", "9"))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 右打ちのVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub rdo01_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        ' Moves focus only when validation has not been cancelled, using the same Modify-or-Add
        ' rule as the other focus handlers.
        If Not e.Cancel Then
            If (spd01.SelectedRecordIndex >= 0) Then
                btnModify.Focus()
            Else
                btnAdd.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 左打ちのVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub rdo02_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        If Not e.Cancel Then
            If (spd01.SelectedRecordIndex >= 0) Then
                btnModify.Focus()
            Else
                btnAdd.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' スイッチ打ちのVerifingイベントハンドラ
    ''' </summary>
    ''' <param name="sender">パラメータ.</param>
    ''' <param name="e">パラメータ.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub rdo03_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        If Not e.Cancel Then
            If (spd01.SelectedRecordIndex >= 0) Then
                btnModify.Focus()
            Else
                btnAdd.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 「追加」ボタンイベントハンドラ
    ''' </summary>
    ''' <param name="sender">対象のコントロール.</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub btnAdd_Click(ByVal sender As System.Object,
                           ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Clears earlier error colouring so that only errors found by this press are shown.
        Body.ClearColor() ' 背景色ｸﾘｰｱｸﾘｯｸした時不要

        Dim dt As New DataTable
        ' 背番号のチェック
        Using svc As New SBE005Service
            ' Duplicate check for the uniform number within this team; it runs before Body.Verify,
            ' so a duplicate is reported even when other fields are invalid.
            dt = svc.GetPlayer(Integer.Parse(_TeamNo), txt01.Value, "")
        End Using
        If (dt IsNot Nothing AndAlso dt.Rows.Count > 0) Then
            txt01.SetError(MessageProvider("E0047")) ' 背番号を入力した入力した背番号は既に存在しています。
            MessageProvider("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        '入力ﾁｪｯｸ
        If Not Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        ' 通算成績チェック
        Using svc As New SBE005Service
            ' The total-record number must be unique across all players, since this lookup is not
            ' limited to the team.
            dt = svc.GetPlayerByTotalRecordNo(txt04.Value)
        End Using
        If (dt IsNot Nothing AndAlso dt.Rows.Count > 0) Then
            txt04.SetError(MessageProvider("E9008", "通算成績番号")) ' 入力した通算成績番号は既に
            MessageProvider("E9008", "通算成績番号").Show()
            txt04.Focus()
            Exit Sub
        End If
        'メッセージに確認後、処理を開始する
        If MessageProvider("Q0001").Show = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        Try
            ' DBに登録
            Using svc As New SBE005Service
                ' The team number comes from the label here, while the duplicate check above used
                ' _TeamNo; both hold the same constructor value.
                svc.insert(Integer.Parse(lbl08.Value), txt01.Value, txt02.Value, txt03.Value, txt04.Value, grp01.Value, Transaction, txtFirstName.Value, txtLastName.Value)
            End Using

            ' The cursor is reset before the commit, so a commit failure still leaves the normal
            ' cursor before the error message.
            Me.Cursor = Windows.Forms.Cursors.Default

            Transaction.Commit()

            ' リスト更新
            SetPlayerList(Integer.Parse(lbl08.Value))

            'フィールドクリア
            If _Header_Clear = "True" Then
                dataInit()
            End If

            txt01.Focus()

        Catch ex As Exception
            Me.Cursor = Windows.Forms.Cursors.Default
            ' Any failure in the insert, commit or reload is shown with the exception text, and
            ' the transaction is rolled back.
            MessageProvider("E9011", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 「更新」ボタンイベントハンドラ
    ''' </summary>
    ''' <param name="sender">対象のコントロール.</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub btnModify_Click(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles btnModify.Click
        Body.ClearColor() '背景色ｸﾘｰｱｸﾘｯｸした時不要

        ' Modify works on the grid selection, not on what was typed, so a row must be selected.
        If (spd01.Rows.SelectedIndex = -1) Then
            MessageProvider("E0039").Show() ' 修正する選手を選択してください。
            Exit Sub
        End If

        '入力ﾁｪｯｸ
        If Not Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        Dim dt As New DataTable
        ' 背番号のチェック
        Using svc As New SBE005Service
            dt = svc.GetPlayer(Integer.Parse(_TeamNo), txt01.Value, "")
        End Using
        ' A number found in the database only counts as a clash when it differs from the selected
        ' player's own number. Keeping 7 on player 7 passes; changing to 8 when another player has
        ' 8 fails.
        If (dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso _
            spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString <> txt01.Value) Then
            txt01.SetError(MessageProvider("E0047")) ' 背番号を入力した入力した背番号は既に存在しています。
            MessageProvider("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        ' 通算成績チェック
        Using svc As New SBE005Service
            dt = svc.GetPlayerByTotalRecordNo(txt04.Value)
        End Using
        ' Same own-value exception for the total-record number, compared against grid column 4.
        If (dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso _
            spd01.Cells(spd01.Rows.SelectedIndex, 4).Value.ToString <> txt04.Value) Then
            txt04.SetError(MessageProvider("E9008", "通算成績番号")) ' 入力した通算成績番号は既に
            MessageProvider("E9008", "通算成績番号").Show()
            txt04.Focus()
            Exit Sub
        End If

        'メッセージに確認後、処理を開始する
        If MessageProvider("Q0002").Show = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Windows.Forms.Cursors.WaitCursor

        Try
            Using svc As New SBE005Service
                ' History is written only when the uniform number, name or total-record number
                ' changed; changes to other fields alone produce no history row.
                If txt01.Value = spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString _
                    AndAlso txt02.Value = spd01.Cells(spd01.Rows.SelectedIndex, 2).Value.ToString _
                    AndAlso txt04.Value = spd01.Cells(spd01.Rows.SelectedIndex, 4).Value.ToString Then
                Else
                    Dim dt1 As New DataTable
                    ' 選手更新履歴
                    dt1 = svc.GetRecord
                    Dim dv As DataView = dt1.DefaultView
                    dv.RowFilter = "チーム番号 = " & lbl08.Value _
                                 & " AND 背番号 = '" & spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString.Replace("'", "''") & "'"
                    dt1 = dv.ToTable()
                    If (dt1 IsNot Nothing AndAlso dt1.Rows.Count > 0) Then
                        ' Captured before the loop adds columns, so only the original columns are
                        ' visited.
                        Dim lastcoulnCount As Integer = dt1.Columns.Count - 1
                        Dim columnNm As String = String.Empty
                        For rowNo As Integer = 0 To dt1.Rows.Count - 1
                            For coulnCount As Integer = 0 To lastcoulnCount
                                ' On the first row each original column is renamed with the prefix
                                ' "前" and an empty "後" twin is added; for example "背番号" becomes
                                ' "前背番号", plus a new "後背番号".
                                If (rowNo = 0) Then
                                    columnNm = dt1.Columns(coulnCount).ColumnName
                                    dt1.Columns(coulnCount).ColumnName = "前" & columnNm
                                    dt1.Columns.Add("後" & columnNm)
                                End If
                                ' Strips the one-character prefix to get the base name again, e.g.
                                ' "前選手名" gives "選手名".
                                columnNm = dt1.Columns(coulnCount).ColumnName.Substring(1, dt1.Columns(coulnCount).ColumnName.Length - 1)
                                ' The three changed fields take the new input values; every other
                                ' column copies its before value as text, so "前" and "後" match
                                ' except where the edit changed something.
                                Select Case dt1.Columns(coulnCount).ColumnName
                                    Case "前背番号"
                                        dt1.Rows(rowNo)("後背番号") = txt01.Value
                                    Case "前選手名"
                                        dt1.Rows(rowNo)("後選手名") = txt02.Value
                                    Case "前通算成績番号"
                                        dt1.Rows(rowNo)("後通算成績番号") = txt04.Value
                                    Case Else
                                        dt1.Rows(rowNo)("後" & columnNm) = dt1.Rows(rowNo)("前" & columnNm).ToString
                                End Select
                            Next
                        Next

                        ' Walks backwards so that removing a column does not shift the indexes
                        ' still to be checked.
                        For coulnCount As Integer = dt1.Columns.Count - 1 To 0 Step -1
                            If dt1.Columns(coulnCount).ColumnName = "前先攻後攻" _
                            OrElse dt1.Columns(coulnCount).ColumnName = "後先攻後攻" Then
                                dt1.Columns.RemoveAt(coulnCount)
                            End If
                        Next

                        svc.insertHis("1", "選手", dt1, Transaction)
                    End If
                End If

                ' DBに更新
                svc.update(Long.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 6).Value.ToString), txt01.Value, txt02.Value, txt03.Value, txt04.Value, grp01.Value, Transaction, txtFirstName.Value, txtLastName.Value)

                ' 打順表更新
                Dim dtDajyunDt As New DataTable
                Dim dtDajyunSubDt As New DataTable
                ' Builds the batting-order rows to rewrite; both tables come back by reference and
                ' are written only when they have rows.
                CreateDajyunUpdateData(dtDajyunDt, dtDajyunSubDt)
                If dtDajyunDt IsNot Nothing AndAlso dtDajyunDt.Rows.Count > 0 Then
                    svc.updateDajyun(dtDajyunDt, Transaction)
                End If
                If dtDajyunSubDt IsNot Nothing AndAlso dtDajyunSubDt.Rows.Count > 0 Then
                    svc.updateDajyunSub(dtDajyunSubDt, Transaction)
                End If

                ' 記録更新
                svc.updatePlayerResult(Integer.Parse(_TeamNo), spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString, txt01.Value, Transaction)

                ' 速報更新
                svc.updateSokuho(Integer.Parse(_TeamNo), spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString, txt01.Value, txt02.Value, Transaction)

            End Using
            Me.Cursor = Windows.Forms.Cursors.Default

            ' All the writes above share one transaction, so an error in any of them rolls back
            ' the history row, the player update and the dependent updates together.
            Transaction.Commit()

            ' リスト更新
            SetPlayerList(Integer.Parse(lbl08.Value))

            'フィールドクリア
            If _Header_Clear = "True" Then
                dataInit()
            End If

            txt01.Focus()

        Catch ex As Exception
            Me.Cursor = Windows.Forms.Cursors.Default

            MessageProvider("E9012", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Fills the two tables passed by reference with batting-order rows that hold the selected
    ''' player's old uniform number, rewritten with the new values, plus the matching detail rows.
    ''' The extra "KBN" and "INDEX" columns record which side and slot were changed.
    ''' </summary>
    Private Sub CreateDajyunUpdateData(ByRef dajyunDt As DataTable, ByRef dajyunSubDt As DataTable)
        Dim dt As New DataTable
        Dim TeamKbn As String = String.Empty
        Dim Index As String = String.Empty

        Using svc As New SBE005Service
            ' Gets the batting-order rows for this team that contain the old number from grid
            ' column 1.
            dajyunDt = svc.GetDajyunhyo(Integer.Parse(_TeamNo), spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString)
            dajyunDt.Columns.Add("KBN")
            dajyunDt.Columns.Add("INDEX")
        End Using

        If dajyunDt IsNot Nothing AndAlso dajyunDt.Rows.Count > 0 Then
            For rowNo As Integer = 0 To dajyunDt.Rows.Count - 1
                ' The side prefix decides which set of columns is read: "先" when this team is the
                ' first-batting team of that game, otherwise "後".
                If dajyunDt.Rows(rowNo)("先攻チーム番号").ToString = _TeamNo Then
                    TeamKbn = "先"
                Else
                    TeamKbn = "後"
                End If

                Using svc2 As New SBE005Service
                    ' Fetches the detail row for the same game number and the first ten characters
                    ' of the date text.
                    dt = svc2.GetDajyunhyoSub(Integer.Parse(dajyunDt.Rows(rowNo)("試合番号").ToString), dajyunDt.Rows(rowNo)("日付").ToString.Substring(0, 10))
                    ' The detail result table takes its schema from the first detail table
                    ' fetched, plus the two marker columns; later games only add rows to it.
                    If dajyunSubDt Is Nothing OrElse dajyunSubDt.Rows.Count = 0 Then
                        dajyunSubDt = dt.Clone
                        dajyunSubDt.Columns.Add("KBN")
                        dajyunSubDt.Columns.Add("INDEX")
                    End If
                End Using

                ' Checks slots 1 to 30. The slot number is made full-width to build the column
                ' name, e.g. slot 12 with side "先" reads "先背番号１２".
                For col As Integer = 1 To 30
                    If dajyunDt.Rows(rowNo)(TeamKbn & "背番号" & StrConv(col.ToString, VbStrConv.Wide, 0)).ToString = _
                              spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString Then
                        ' If one game row has the player in more than one slot, each match
                        ' rewrites its slot, "KBN" and "INDEX" keep the last match, and a detail
                        ' row is added for every match.
                        Index = StrConv(col.ToString, VbStrConv.Wide, 0)
                        '背番号
                        dajyunDt.Rows(rowNo)(TeamKbn & "背番号" & Index) = txt01.Value
                        '氏名
                        dajyunDt.Rows(rowNo)(TeamKbn & "氏名" & Index) = txt02.Value
                        '仮名
                        dajyunDt.Rows(rowNo)(TeamKbn & "仮名" & Index) = txt03.Value
                        '区分
                        dajyunDt.Rows(rowNo)("KBN") = TeamKbn
                        '区分
                        dajyunDt.Rows(rowNo)("INDEX") = Index

                        '打方
                        dt.Rows(0)(TeamKbn & "打方" & Index) = grp01.Value
                        '通算成績番号
                        dt.Rows(0)(TeamKbn & "通算成績番号" & Index) = txt04.Value

                        ' ImportRow adds a copy, so the marker columns are then set on the last
                        ' row of the result table.
                        dajyunSubDt.ImportRow(dt.Rows(0))
                        '区分
                        dajyunSubDt.Rows(dajyunSubDt.Rows.Count - 1)("KBN") = TeamKbn
                        '区分
                        dajyunSubDt.Rows(dajyunSubDt.Rows.Count - 1)("INDEX") = Index
                    End If
                Next
            Next rowNo
        End If
    End Sub

    ''' <summary>
    ''' 「削除」ボタンイベントハンドラ
    ''' </summary>
    ''' <param name="sender">対象のコントロール.</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles btnDelete.Click
        Body.ClearColor()

        ' Delete also works on the grid selection and refuses when no row is selected.
        If (spd01.Rows.SelectedIndex = -1) Then
            MessageProvider("E0048").Show() ' 削除する選手を選択してください。
            Exit Sub
        End If

        '記録/速報/打順表に登録済の選手は削除できない
        Dim Dajyunhyo As New DataTable
        Dim SeisekiHyo As New DataTable
        Dim Sokuho As New DataTable
        Dim PrimaryKey As String

        ' The old uniform number from grid column 1 is the key used to look for dependent records.
        PrimaryKey = spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString

        Using Service As New SBE005Service
            Dajyunhyo = Service.GetDajyunhyo(Integer.Parse(_TeamNo), PrimaryKey)
            SeisekiHyo = Service.GetPlayerResult(Integer.Parse(_TeamNo), PrimaryKey)
            Sokuho = Service.GetSokuho(Integer.Parse(_TeamNo), PrimaryKey)
        End Using
        ' A player still referenced in batting orders, results or live reports cannot be deleted.
        ' The checks run in that order, and only the first one that finds rows is reported.
        If (Dajyunhyo IsNot Nothing AndAlso Dajyunhyo.Rows.Count > 0) Then
            MessageProvider("E9045", "打順表").Show()
            Exit Sub
        End If
        If (SeisekiHyo IsNot Nothing AndAlso SeisekiHyo.Rows.Count > 0) Then
            MessageProvider("E9045", "記録").Show()
            Exit Sub
        End If
        If (Sokuho IsNot Nothing AndAlso Sokuho.Rows.Count > 0) Then
            MessageProvider("E9045", "速報").Show()
            Exit Sub
        End If
        'メッセージに確認後、処理を開始する
        If MessageProvider("Q0004").Show = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        Try

            ' DBから削除
            Using svc As New SBE005Service
                ' Deletes by the grid column 6 key, the same key the update uses.
                svc.delete(Long.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 6).Value.ToString), Transaction)
            End Using
            Me.Cursor = Windows.Forms.Cursors.Default

            Transaction.Commit()

            ' リスト更新
            SetPlayerList(Integer.Parse(lbl08.Value))

            'フィールドクリア
            dataInit()

        Catch ex As Exception
            Me.Cursor = Windows.Forms.Cursors.Default
            MessageProvider("E9013", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 「クリア」ボタンイベントハンドラ
    ''' </summary>
    ''' <param name="sender">対象のコントロール.</param>
    ''' <param name="e">イベント.</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub btnClear_Click(ByVal sender As System.Object,
                               ByVal e As System.EventArgs) Handles btnClear.Click

        dataInit()

    End Sub

    ''' <summary>
    ''' フィールドの初期化
    ''' </summary>
    ''' <remarks>フィールドの値を全てクリアする</remarks>
    Private Sub dataInit()

        ' Drawing is suspended while the boxes are reset and the selection is cleared.
        spd01.AutoRedraw = False ' 高速化対応
        txt01.Value = String.Empty
        txt02.Value = String.Empty
        txt03.Value = String.Empty
        txt04.Value = String.Empty
        txtFirstName.Value = String.Empty
        txtLastName.Value = String.Empty
        ' "R" is the batting-side value that every reset returns to.
        grp01.Value = "R"
        ' Clearing the selection makes Modify and Delete report that no player is selected, and
        ' sends the focus handlers to Add.
        spd01.SelectOff()
        spd01.AutoRedraw = True ' 高速化対応
        Body.ClearColor()

        txt01.Focus()

    End Sub

    ''' <summary>
    ''' 「終了」ボタンイベントハンドラ
    ''' </summary>
    ''' <param name="sender">対象のコントロール.</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>注記事項はありません</remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object,
                                ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub btn01_Click(sender As Object, e As EventArgs) Handles btn01.Click
        Dim dt As DataTable
        Using svc As New SBE005Service
            ' Reloads this team's list ordered by "背番号", as on load, but leaves the button states
            ' unchanged.
            dt = svc.GetPlayerList(Integer.Parse(lbl08.Value), "背番号")
        End Using

        spd01.MappingProvider.Item("PlayerList").Import(dt)

    End Sub

    Private Sub btn02_Click(sender As Object, e As EventArgs) Handles btn02.Click
        Dim dt As DataTable
        Using svc As New SBE005Service
            ' Same reload with an empty order argument, so the service decides the order.
            dt = svc.GetPlayerList(Integer.Parse(lbl08.Value), "")
        End Using

        spd01.MappingProvider.Item("PlayerList").Import(dt)
    End Sub

    Private Sub txt02_Enter(sender As Object, e As EventArgs) Handles txt02.Enter
        ' Passes the name box and its reading box to KanaHenkan each time the name box is entered.
        KanaHenkan(txt02, txt03)
    End Sub

    Private Sub txt02_TextChanged(sender As Object, e As EventArgs) Handles txt02.TextChanged
        ' Emptying the name also empties the reading box, so it never keeps the reading of a
        ' removed name.
        If sender.Equals(txt02) AndAlso txt02.Text.Length = 0 Then
            txt03.Text = String.Empty
        End If
    End Sub

    Private Sub btnCSVInput_Click(sender As Object, e As EventArgs) Handles btnCSVInput.Click
        '選手一覧取得
        Dim dt As DataTable
        Dim retValue As Boolean
        Using Svc As New SBE005Service
            ' One table of all players is passed to the dialog as both its import and export data.
            dt = Svc.GetPlayerListAll_Excel
        End Using

        Using excel_dlg As New Excel_Import_Export_player
            ' Mode "0" is the value the input button passes; the output button passes "1".
            excel_dlg.Mode = "0"
            excel_dlg.txtTeamNo.Text = Integer.Parse(lbl08.Text).ToString
            excel_dlg.txtTeamNM.Text = lbl09.Text
            excel_dlg.Importdt = dt
            excel_dlg.Exportdt = dt
            excel_dlg.TableNM = "選手"
            excel_dlg.ShowDialog()

            ' The result is read before the dialog is disposed at the end of the Using block.
            retValue = excel_dlg.Result

        End Using


        ' The grid is reloaded only when the dialog reports success, so a cancelled import leaves
        ' the list as it was.
        If retValue Then

            SetPlayerList(Integer.Parse(_TeamNo))
        End If

    End Sub

    Private Sub btnCSVOutput_Click(sender As Object, e As EventArgs) Handles btnCSVOutput.Click
        '選手一覧取得
        Dim dt As DataTable
        Dim retValue As Boolean

        Using Svc As New SBE005Service
            dt = Svc.GetPlayerListAll_Excel
        End Using


        Using excel_dlg As New Excel_Import_Export_player
            excel_dlg.Mode = "1"
            excel_dlg.txtTeamNo.Text = Integer.Parse(lbl08.Text).ToString
            excel_dlg.txtTeamNM.Text = lbl09.Text
            excel_dlg.Importdt = dt
            excel_dlg.Exportdt = dt ' 出力データセット
            excel_dlg.TableNM = "選手"
            excel_dlg.ShowDialog()

            retValue = excel_dlg.Result
        End Using

    End Sub


    Private Sub SBE005_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' The position of each argument decides which function key fires which button, and slots
        ' given Nothing have no button attached.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, _
                                                     Nothing, Nothing, _
                                                     btnCSVInput, btnCSVOutput, _
                                                     Nothing, btnClear, _
                                                     Nothing, Nothing, btnAdd, btnModify, btnDelete, btnClose)

    End Sub

    Private Sub grp01_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles grp01.Validating
        ' Runs when the batting-side group loses focus; unless validation was cancelled, focus
        ' goes to Modify when a row is selected, otherwise to Add.
        If Not e.Cancel Then
            If (spd01.SelectedRecordIndex >= 0) Then
                btnModify.Focus()
            Else
                btnAdd.Focus()
            End If
        End If

    End Sub
End Class
