' Shows a team's players in a grid so the user can pick one player, or several in bulk-setting
' mode, and hands the choice back through ReturnValue. The constructor only stores the team
' number, record kind, bulk flag and the caller's existing record table. OnLoad then loads the
' team and players through SBP002Service, hides the columns the mode does not use, and pre-marks
' players already in the caller's table. Body_Verifing checks the count column for record kind 3
' and, in single mode, rejects players already recorded. The btn01 click and a double-click both
' set ReturnValue and close the form, while btn02 closes it without setting ReturnValue.
Imports NC.Fx.Utilities.Message
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Data
Imports System.ComponentModel

''' <summary>
''' フォームクラス(選手選択)
''' </summary>
''' <remarks></remarks>
Public Class SBP002
#Region " コンストラクタ "
    ''' <summary>
    ''' Team number as text. OnLoad passes it through Int32.Parse, so it must hold a valid integer.
    ''' </summary>
    Public _TeamNo As String = String.Empty
    ''' <summary>
    ''' Record kind. Kinds 1 and 2 hide the count column, and kind 3 turns on count validation and
    ''' copies counts over from the caller's table.
    ''' </summary>
    Public _RecordKbn As Integer
    ''' <summary>
    ''' True for bulk setting. It shows the checkbox and order columns, allows several checked
    ''' players, and makes btn01 return a DataTable instead of one DataRow.
    ''' </summary>
    Public _IsLumpSet As Boolean
    ''' <summary>
    ''' Caller's existing records, read by 選手名称 and 本数. They are used to pre-mark players and to
    ''' find duplicates, and OnLoad walks its rows, so it must not be Nothing.
    ''' </summary>
    Public _SokuhoDt As DataTable
    ''' <summary>
    ''' 1-based row of _SokuhoDt that is being corrected. The value 0 means a new record, so the
    ''' duplicate checks skip no row.
    ''' </summary>
    Public _RowNo As Integer

    ''' <summary>
    ''' InitializeComponent runs before any field is set, so the designer-built controls exist by
    ''' the time OnLoad reads these fields.
    ''' </summary>
    Public Sub New(ByVal team_no As String, ByVal recordKbn As Integer, ByVal isLumpSet As Boolean, ByVal dt As DataTable, Optional ByVal rowNo As Integer = 0)
        MyBase.New()
        Me.InitializeComponent()

        '選択されたデータの行を取得
        _TeamNo = team_no

        '画面表示モード"対象なし"
        _RecordKbn = recordKbn

        _IsLumpSet = isLumpSet

        _SokuhoDt = dt

        _RowNo = rowNo
    End Sub

#End Region

#Region " フォームイベント "

    ''' <summary>フォームのロードイベントです。</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)

        MyBase.OnLoad(e)

        '初期化処理
        '20111018 ヘッダーが切り替わらないので追加　START  ------------------------------------------------------------
        Me.Text = "選手選択"
        '20111018 ヘッダーが切り替わらないので追加　  END  ------------------------------------------------------------

        'スクロールバーを表示しない
        spd01.HorizontalScroll.Visible = False

        'チームの取得
        Dim dt As New DataTable
        ' Each query gets its own service instance, and Using disposes it right after the call.
        Using provider As New SBP002Service

            dt = provider.GetTeamList(Int32.Parse(_TeamNo))
        End Using

        If dt IsNot Nothing Then
            ' With no team row the load stops here, leaving the labels and the grid empty.
            If dt.Rows.Count = 0 Then
                Return
            End If

            lbl02.Value = dt.Rows(0)("チーム番号").ToString
            lbl04.Value = dt.Rows(0)("チーム名").ToString

            '一括設定時のみ「表示順」列
            If _IsLumpSet = False Then
                ' In single mode, width 0 hides the checkbox and order columns instead of removing
                ' them, so the fixed column indexes used below still point to the same columns.
                spd01.Columns(1).Width = 0
                spd01.Columns(5).Width = 0
            End If

            '記録区分による「本数」列
            Select Case _RecordKbn
                Case 1          '三振
                    ' Kinds 1 and 2 carry no count, so column 4 is hidden. Every other kind keeps
                    ' it.
                    spd01.Columns(4).Width = 0
                Case 2          '四死球
                    spd01.Columns(4).Width = 0
            End Select

            '選手の取得
            Dim dtPlayer As New DataTable
            Using provider As New SBP002Service

                dtPlayer = provider.GetPlayerList(Int32.Parse(_TeamNo), "")
            End Using

            '背番号を数値としてソートするため、背番号_NUM列を追加
            dtPlayer.Columns.Add("背番号_NUM", Type.GetType("System.Int16"), "IIf(LEN(背番号) = 0, 0, 背番号)")
            ' Sorting on the computed Int16 column gives numeric order, so 2 comes before 10,
            ' where text order would put 10 first. An empty number becomes 0 and sorts to the top.
            Dim dv As New DataView
            dv = dtPlayer.DefaultView
            dv.Sort = "背番号_NUM"
            ' ToTable copies the rows in the view's sorted order into a new table, and the grid
            ' imports that table.
            dtPlayer = dv.ToTable
            spd01.MappingProvider("PlayerList").Import(dtPlayer)

            '先頭行の選択表示順
            Dim startOrder As Integer = 1

            '前画面ですでに選択されてる選手の選択状況を更新
            For i As Integer = 0 To _SokuhoDt.Rows.Count - 1
                ' Grid row n holds exported table row n - 1, which is why this loop starts at 1.
                ' Every existing record is matched by name against every grid row, so order
                ' numbers follow _SokuhoDt's row order: its first matched player gets 1, the next
                ' gets 2.
                For j As Integer = 1 To spd01.Rows.Count - 1
                    If _SokuhoDt.Rows(i)("選手名称").ToString <> spd01.Cells(j, 3).Value.ToString Then
                        Continue For
                    End If
                    '一括設定された場合のみチェック状況を更新
                    If _IsLumpSet = True Then
                        '選択状態
                        spd01.Cells(j, 1).Value = True

                        '選択順
                        spd01.Cells(j, 5).Value = startOrder
                        startOrder += 1
                    End If

                    ' For kind 3, a stored count that is neither empty nor "1" is copied into
                    ' column 4. An empty count or "1" leaves the imported cell unchanged.
                    If _RecordKbn <> 3 OrElse String.IsNullOrEmpty(_SokuhoDt.Rows(i)("本数").ToString) OrElse _SokuhoDt.Rows(i)("本数").ToString = "1" Then
                        'すでに本数選択されてる場合、本数項目初期化行わない
                    Else
                        '本数を更新
                        spd01.Cells(j, 4).Value = _SokuhoDt.Rows(i)("本数").ToString
                    End If
                Next
            Next
        End If

    End Sub

#End Region

#Region " イベント "
    ''' <summary>セルリーブイベントです</summary>
    ''' <remarks></remarks>
    Private Sub spd01_CellLeave(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellLeave

        '何も行選択してない場合、終了
        If spd01.SelectedRecordIndex = -1 Then
            Return
        End If

        '本数、表示順が数値の場合、数値へ変換
        If e.Column = 4 OrElse e.Column = 5 Then    '本数列、表示順列のみ

            ' A typed count or order is stored back as an Int32, so the text "05" becomes 5. An
            ' empty cell is left as it is.
            If String.IsNullOrEmpty(spd01.Cells(e.Row, e.Column).Value.ToString) = False Then
                spd01.Cells(e.Row, e.Column).Value = Int32.Parse(spd01.Cells(e.Row, e.Column).Value.ToString)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Counts the checked rows by comparing 選択 with "True", then validates the grid. On the first
    ''' problem found it sets e.Cancel and returns.
    ''' </summary>
    Private Sub Body_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Body.Verifing

        '選択された行を取得
        '一括選択の場合　選択された選手数
        Dim chk As Integer = 0

        Dim dt As New DataTable
        dt = spd01.MappingProvider("PlayerList").ExportDataTable()

        '一括設定の場合            選択数
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i)("選択").ToString = Boolean.TrueString Then
                chk = chk + 1
            End If
        Next

        '一括設定の場合
        If _IsLumpSet = True AndAlso chk = 0 Then
            ' Bulk mode needs at least one checked player.
            MessageProvider("E0063").Show()
            '終了
            e.Cancel = True
            Return
        End If

        If _RecordKbn = 3 Then
            If _IsLumpSet = False Then
                ' A count passes when it is empty or from 2 to 20. The values "0", "1" and
                ' anything above 20 fail.
                If dt.Rows(spd01.SelectedRecordIndex)("回数").ToString = "0" OrElse dt.Rows(spd01.SelectedRecordIndex)("回数").ToString = "1" OrElse (String.IsNullOrEmpty(dt.Rows(spd01.SelectedRecordIndex)("回数").ToString) = False AndAlso Int32.Parse(dt.Rows(spd01.SelectedRecordIndex)("回数").ToString) > 20) Then
                    '入力チェックエラーセット
                    spd01.SetError(spd01.SelectedRecordIndex + 1, 4, MessageProvider("E0036", "未入力か、2 ～ 20 を入力してください。"))
                    '終了
                    e.Cancel = True
                    Return
                Else
                    '「本数」が重複してるかを検証

                    For i = 0 To _SokuhoDt.Rows.Count - 1

                        '記録訂正の場合
                        If _RowNo >= 1 Then
                            ' When a record is being corrected, its own row (_RowNo - 1 when
                            ' counted from 0) is skipped, so a player is not reported as a
                            ' duplicate of the record being edited. With _RowNo = 2, row 1 is
                            ' skipped.
                            If i = _RowNo - 1 Then
                                '同じ行の場合、以降の処理は行わない（次の行をチェック)
                                Continue For
                            End If
                        End If

                        '「選手名称」が重複した場合エラーセット、終了
                        If _SokuhoDt.Rows(i)("選手名称").ToString = dt.Rows(spd01.SelectedRecordIndex)("選手名").ToString Then
                            '一覧にエラーを表示
                            spd01.SetError(spd01.SelectedRecordIndex + 1, 5, MessageProvider("E0053"))
                            spd01.SetError(spd01.SelectedRecordIndex + 1, 4, MessageProvider("E0053"))
                            spd01.SetError(spd01.SelectedRecordIndex + 1, 3, MessageProvider("E0053"))
                            spd01.SetError(spd01.SelectedRecordIndex + 1, 2, MessageProvider("E0053"))
                            spd01.SetError(spd01.SelectedRecordIndex + 1, 1, MessageProvider("E0053"))

                            '終了
                            e.Cancel = True
                            Return
                        End If
                    Next
                End If

            Else
                ' Bulk mode checks only the checked rows and stops at the first bad count, moving
                ' the cursor to that count cell. This branch does not check for duplicates.
                For i = 0 To dt.Rows.Count - 1
                    If dt.Rows(i)("選択").ToString = Boolean.TrueString AndAlso (dt.Rows(i)("回数").ToString = "0" OrElse dt.Rows(i)("回数").ToString = "1" OrElse (String.IsNullOrEmpty(dt.Rows(i)("回数").ToString) = False AndAlso Int32.Parse(dt.Rows(i)("回数").ToString) > 20)) Then
                        '入力チェックエラーセット
                        spd01.SetError(i + 1, 4, MessageProvider("E0036", "未入力か、2 ～ 20 を入力してください。"))
                        spd01.Select(i + 1, 4)

                        '終了
                        e.Cancel = True
                        Return
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>選択されたデータを選択状態にし、閉じるボタンをクリックした場合、戻り値を設定し閉じる</summary>
    ''' <remarks></remarks>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click

        ' Single mode needs a selected row. Bulk mode goes on and leaves the check on the number
        ' of selected players to verification.
        If _IsLumpSet = False AndAlso spd01.SelectedRecordIndex = -1 Then
            Return
        End If

        ' When Body.Verify returns False, the form stays open with the grid errors showing.
        If Me.Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            Return
        End If

        Dim dt As New DataTable
        dt = spd01.MappingProvider("PlayerList").ExportDataTable()

        '一括設定の場合
        If _IsLumpSet = True Then

            '返却データテーブル
            Dim dtReturn As New DataTable

            Dim dt2 As New DataTable
            dt2 = spd01.MappingProvider("PlayerList").ExportDataTable()

            ' Clone copies only the schema, so dtReturn starts with the same columns and no rows.
            dtReturn = dt2.Clone
            Dim max As Integer = 0

            '選択されたレコードを取得
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i)("選択").ToString = Boolean.TrueString Then
                    dtReturn.ImportRow(dt2.Rows(i))
                    ' max ends up as the highest order already set among the checked rows. The
                    ' filled-in orders below are all larger than max and differ from each other,
                    ' so they never collide with an existing order.
                    If String.IsNullOrEmpty(dt.Rows(i)("設定順").ToString) = False AndAlso Int32.Parse(dt.Rows(i)("設定順").ToString) > max Then
                        max = Int32.Parse(dt.Rows(i)("設定順").ToString)
                    End If
                End If
            Next

            '後続行に「設定順」を設定
            For i = 0 To dtReturn.Rows.Count - 1
                If String.IsNullOrEmpty(dtReturn.Rows(i)("設定順").ToString) Then
                    ' Unordered rows get max plus their 1-based position among the returned rows. With
                    ' orders 3, empty, 1 the second row gets 3 + 2 = 5.
                    dtReturn.Rows(i)("設定順") = max + i + 1
                End If
            Next

            ' The caller receives a DataTable in bulk mode and a single DataRow otherwise.
            Me.ReturnValue = dtReturn

        Else

            ' Exports the grid again and takes the row at the selected record index.
            Me.ReturnValue = spd01.MappingProvider("PlayerList").ExportDataTable().Rows(spd01.SelectedRecordIndex)

        End If

        Me.Close()
    End Sub

    ''' <summary>セルダブルクリックイベントです</summary>
    ''' <remarks></remarks>
    Private Sub spd01_CellDoubleClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellDoubleClick

        'すでにあるエラーを削除
        spd01.ClearError()

        Dim rv As DataRow
        ' Grid row e.Row corresponds to exported table row e.Row - 1.
        rv = spd01.MappingProvider("PlayerList").ExportDataTable().Rows(e.Row - 1)

        ' A double-click repeats the kind-3 checks itself, with message boxes, and does not call
        ' Body.Verify. It returns only this one row, even in bulk mode.
        If _RecordKbn = 3 Then
            If rv("回数").ToString = "0" OrElse rv("回数").ToString = "1" OrElse (String.IsNullOrEmpty(rv("回数").ToString) = False AndAlso Int32.Parse(rv("回数").ToString) > 20) Then
                '入力チェックエラーセット
                spd01.SetError(e.Row, 4, MessageProvider("E0036", "未入力か、2 ～ 20 を入力してください。"))
                '入力チェックエラー表示
                MessageProvider("E0036", "未入力か、2 ～ 20 を入力してください。").Show()
                spd01.Select(e.Row, 4)
                e.Cancel = True
                Return
            Else
                '「本数」が重複してるかを検証

                For i = 0 To _SokuhoDt.Rows.Count - 1

                    '記録訂正の場合
                    If _RowNo >= 1 Then
                        If i = _RowNo - 1 Then
                            '同じ行の場合、以降の処理は行わない（次の行をチェック)
                            Continue For
                        End If
                    End If

                    '「選手名称」が重複した場合エラーセット、終了
                    If rv("選手名").ToString = _SokuhoDt.Rows(i)("選手名称").ToString Then
                        '一覧にエラーを表示
                        spd01.SetError(e.Row, 5, MessageProvider("E0053"))
                        spd01.SetError(e.Row, 4, MessageProvider("E0053"))
                        spd01.SetError(e.Row, 3, MessageProvider("E0053"))
                        spd01.SetError(e.Row, 2, MessageProvider("E0053"))
                        spd01.SetError(e.Row, 1, MessageProvider("E0053"))
                        MessageProvider("E0053").Show()

                        '終了
                        e.Cancel = True
                        Return
                    End If
                Next
            End If
        End If


        '戻り値設定
        Me.ReturnValue = rv

        Me.Close()
    End Sub

    ''' <summary>戻るボタンをクリックした場合、閉じる</summary>
    ''' <remarks></remarks>
    Private Sub btn02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn02.Click
        ' Closes without setting ReturnValue.
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Hands btn01 and btn02 to the shared function-key routine, in the argument positions it uses
    ''' for its key mapping.
    ''' </summary>
    Private Sub SBP002_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '①共通ルーチンコール ***************************************************
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, , , , , , , , , btn01, , , btn02)
        '************************************************************************
    End Sub
End Class
