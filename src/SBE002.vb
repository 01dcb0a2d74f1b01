' Maintains the venue list: a grid shows venues loaded through SBE002Service, and two text boxes
' take a name and an English name. Add, modify, delete and the order-confirm button each export
' the whole grid to a DataTable, renumber its 表示順 column, apply their change and pass the table to
' deleteInsert inside the form's shared FxTransaction. They commit on success and roll back on an
' exception. After a commit SetKaijyoList reloads the grid from storage. Up and down buttons only
' move rows in the grid, and Excel import and export are handed to a modal dialog.
Imports NC.Fx.Data
Imports NCCommonLib
Imports NC.Fx.Utilities
Imports System.ComponentModel
Imports NC.Fx.Windows.Forms
Imports System.Text
Imports NC.Fx.Text.Formatters

Public Class SBE002
#Region "フィールド"


    ''' <summary>
    ''' One transaction object is shared by all four save handlers; each begins it just before
    ''' calling deleteInsert and ends it with Commit or Rollback.
    ''' </summary>
    Dim Transaction As New FxTransaction

    ''' <summary>
    ''' Read once when the form is created; OnLoad turns an empty value into FALSE, and
    ''' btnModify_Click compares it with True.
    ''' </summary>
    Private _Header_Clear As String = AppSettings.Instance.Header_Clear
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Both colours are looked up by name from the settings, so each setting must hold a color
        ' name that System.Drawing recognizes.
        txt01.BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        spd01.NofocuseSelectBackColor = System.Drawing.Color.FromName(AppSettings.Instance.SpreadSelectedColor)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        MyBase.OnLoad(e)
        Me._helpPos = AppSettings.Instance.HelpPOS_SBE002

        '画面のオープンタイトル設定
        Me.Text = "会場の登録"

        spd01.HorizontalScroll.Visible = False

        '会場リストの初期取得
        SetKaijyoList()

        If String.IsNullOrEmpty(_Header_Clear) Then
            _Header_Clear = "FALSE"
        End If

    End Sub

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 会場一覧の取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKaijyoList()

        Dim dt As DataTable
        Using bl As New SBE002Service
            dt = bl.GetKaijyoList()
        End Using

        ' Modify, delete and the order-confirm button need at least one row, so they are disabled
        ' when the query returns Nothing or an empty table; add stays available.
        btnModify.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btnDelete.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btn01.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0

        ' The grid is filled through the KaijyoList mapping, and every save handler exports
        ' through the same mapping, so it must carry 会場名, 会場名英語表記 and 表示順.
        spd01.MappingProvider("KaijyoList").Import(dt)

        txt01.Focus()

    End Sub

    Private Sub spd01_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) _
                Handles spd01.CellClick
        ' Copies the clicked row's column 1 and column 4 values into the two inputs so they can be
        ' edited and saved with modify.
        txt01.Value = spd01.Cells(e.Row, 1).Value.ToString
        txt02.Value = spd01.Cells(e.Row, 4).Value.ToString
        txt01.Focus()

    End Sub


    ''' <summary>
    ''' 対象チェック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt01_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) _
                Handles txt01.Verifing
        ' Both checks run in turn; an empty name counts as zero bytes, so it gets only the
        ' required-field error.
        If String.IsNullOrEmpty(txt01.Value) Then
            txt01.SetError(Me.MessageProvider("E0006", "会場名"))
            e.Cancel = True
        End If

        ' The limit counts Shift_JIS bytes, not characters: 60 half-width letters pass, but
        ' full-width characters take two bytes each, so 30 pass and 31 (62 bytes) fail.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(txt01.Value) > 60 Then
            txt01.SetError(Me.MessageProvider("E0019", "60"))
            e.Cancel = True
        End If
    End Sub


    Private Sub txt02_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt02.Verifing

        ' The English name is optional, so only the 60-byte Shift_JIS limit is enforced.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 60 Then
            txt02.SetError(Me.MessageProvider("E0019", "60"))
            e.Cancel = True
        End If

        ' On success, focus moves to the add button when a grid record is selected, and otherwise
        ' to the clear button.
        If e.Cancel = False Then

            If spd01.SelectedRecordIndex >= 0 Then
                btnAdd.Focus()
            Else
                btnClear.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' 追加ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'エラー背景色クリア
        Me.Body.ClearColor()
        ' Body verification must pass before the database is queried for duplicates.
        If Not Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        '会場名重複チェック
        Dim dt As New DataTable
        Using bl As New SBE002Service
            ' Passing the typed name returns the matching venues; any returned row means the name
            ' is taken, and the add is refused.
            dt = bl.GetKaijyoList(Me.txt01.Value)
        End Using
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            Me.txt01.SetError(Me.MessageProvider("E0047"))
            Me.MessageProvider("E0047").Show()

            Me.txt01.Focus()
            Exit Sub
        End If

        '追加確認
        Dim r As DialogResult = Me.MessageProvider("Q0001").Show()
        ' Only Cancel stops the add; any other result from the confirmation goes on.
        If r = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' If the grid is empty, the loop never runs, nMaxSort stays 0, and the new row gets 1 in
        ' either order.
        Dim nMaxSort As Integer = 0
        'データテーブルの列に表示順を振り直す
        dt = spd01.MappingProvider("KaijyoList").ExportDataTable
        ' Existing rows are numbered from 2 so the new row can take 1 when the order is ascending.
        ' For example, three rows get 2, 3 and 4, and the new row gets 1. Otherwise they are
        ' numbered from 1 and the new row follows the last.
        Dim nFirst As Integer = If(UCase(AppSettings.Instance.KaijyoTorokuSortOrder) = "ASC", 2, 1)
        For idx = 0 To dt.Rows.Count - 1
            dt.Rows(idx)("表示順") = idx + nFirst
            nMaxSort = idx + nFirst
        Next

        Dim row As DataRow = dt.NewRow
        row("会場名") = txt01.Value
        row("会場名英語表記") = txt02.Value
        If UCase(AppSettings.Instance.KaijyoTorokuSortOrder) = "ASC" Then
            row("表示順") = 1
        Else
            row("表示順") = nMaxSort + 1
        End If
        ' In both orders the row is inserted at index 0 while its 表示順 differs: with three existing
        ' rows and a non-ascending setting, it is first in the table but carries 4.
        dt.Rows.InsertAt(row, 0)

        '行追加前にトランザクション開始
        If Me.Transaction IsNot Nothing Then
            ' The transaction is begun only after every check and confirmation has passed.
            Me.Transaction.BeginTransaction()
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            Using bl As New SBE002Service
                ' The whole renumbered table, not just the new row, goes to deleteInsert with the
                ' shared transaction.
                bl.deleteInsert(dt, Transaction)
            End Using

            Me.Cursor = Cursors.Default

            ' Commit comes before SetKaijyoList, so the reloaded grid reads the saved rows.
            Transaction.Commit()

            '新しく画面上に表示
            SetKaijyoList()

            txt01.Focus()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The exception text is shown with E9011, and then the shared transaction is rolled
            ' back.
            Me.MessageProvider("E9011", ex.Message).Show()
            'ロールバック
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try


    End Sub

    ''' <summary>
    ''' 修正ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        'エラー背景色クリア
        txt01.ClearError()
        ' Unlike add, modify resets the two boxes' error state and colours by hand before checking
        ' the selection.
        txt01.BackColor = System.Drawing.Color.White
        txt01.ForeColor = System.Drawing.Color.Black

        txt02.ClearError()
        txt02.BackColor = System.Drawing.Color.White
        txt02.ForeColor = System.Drawing.Color.Black

        'スプレッドの選択行のチェック
        If spd01.Rows.SelectedIndex = -1 Then
            ' SelectedIndex is -1 when no grid row is selected; without a selection nothing is
            ' checked or saved.
            Me.MessageProvider("E0039").Show()
            Exit Sub
        End If

        If Not Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        '会場名重複チェック
        Dim dt As New DataTable
        Using bl As New SBE002Service
            dt = bl.GetKaijyoList(Me.txt01.Value)
        End Using
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            ' A name match is allowed only when it equals the selected row's column 1 value; for
            ' example, saving row A as A with a new English name passes, but renaming it to an
            ' existing B fails.
            If Not spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString = txt01.Value Then
                Me.txt01.SetError(Me.MessageProvider("E0047"))
                Me.MessageProvider("E0047").Show()

                Me.txt01.Focus()
                Exit Sub
            End If
        End If

        '更新確認
        Dim r As DialogResult = Me.MessageProvider("Q0002").Show()
        If r = Windows.Forms.DialogResult.Cancel Then Exit Sub

        'データテーブルの列に表示順を振り直す
        dt = spd01.MappingProvider("KaijyoList").ExportDataTable
        ' Here every row is renumbered from 1 in grid order, whatever the ascending setting that
        ' add uses.
        For idx = 0 To dt.Rows.Count - 1
            dt.Rows(idx)("表示順") = idx + 1
        Next
        ' The edited DataTable row is addressed at the grid's SelectedIndex minus one, the same
        ' offset that delete uses.
        dt.Rows(spd01.Rows.SelectedIndex - 1)("会場名") = txt01.Value
        dt.Rows(spd01.Rows.SelectedIndex - 1)("会場名英語表記") = txt02.Value

        '行追加前にトランザクション開始
        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try

            Using bl As New SBE002Service
                bl.deleteInsert(dt, Transaction)
            End Using

            Me.Cursor = Cursors.Default

            Transaction.Commit()

            '新しく画面上に表示
            SetKaijyoList()
            ' The comparison is case-sensitive, so the FALSE default set in OnLoad leaves the
            ' inputs filled after saving.
            If _Header_Clear = "True" Then
                Call dataInit()
            End If

            txt01.Focus()

        Catch ex As Exception
            Me.Cursor = Cursors.Default

            Me.MessageProvider("E9012", ex.Message).Show()
            'ロールバック
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try


    End Sub


    ''' <summary>
    ''' 削除ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        'エラー背景色クリア
        txt01.ClearError()
        txt01.BackColor = System.Drawing.Color.White
        txt01.ForeColor = System.Drawing.Color.Black

        txt02.ClearError()
        txt02.BackColor = System.Drawing.Color.White
        txt02.ForeColor = System.Drawing.Color.Black

        'スプレッドの選択行のチェック
        If spd01.Rows.SelectedIndex = -1 Then
            Me.MessageProvider("E0048").Show()
            Exit Sub
        End If

        '削除確認
        Dim r As DialogResult = Me.MessageProvider("Q0004").Show()
        If r = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim dt As DataTable = spd01.MappingProvider("KaijyoList").ExportDataTable
        ' The selected row is removed before renumbering, so the remaining rows close the gap; for
        ' example, deleting the second of four leaves 1, 2 and 3.
        dt.Rows.RemoveAt(spd01.Rows.SelectedIndex - 1)
        'データテーブルの列に表示順を振り直す
        For idx = 0 To dt.Rows.Count - 1
            dt.Rows(idx)("表示順") = idx + 1
        Next

        '行追加前にトランザクション開始
        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try

            Using bl As New SBE002Service
                bl.deleteInsert(dt, Transaction)
            End Using

            Me.Cursor = Cursors.Default

            Transaction.Commit()

            '新しく画面上に表示
            SetKaijyoList()
            ' After a delete the inputs and selection are cleared unconditionally, unlike modify,
            ' where this depends on the setting.
            Call dataInit()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9013", ex.Message).Show()
            'ロールバック
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try


    End Sub

    ''' <summary>
    ''' 並び順確定ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click
        '更新確認
        Dim r As DialogResult = Me.MessageProvider("Q0011").Show()
        If r = Windows.Forms.DialogResult.Cancel Then Exit Sub


        'データテーブルの列に表示順を振り直す
        Dim dt As DataTable = spd01.MappingProvider("KaijyoList").ExportDataTable
        ' The grid order, including any up or down moves, becomes 表示順 1 to n, and that order is
        ' what this button saves.
        For idx = 0 To dt.Rows.Count - 1
            dt.Rows(idx)("表示順") = idx + 1
        Next

        '行追加前にトランザクション開始
        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        Try

            Using bl As New SBE002Service
                bl.deleteInsert(dt, Transaction)
            End Using

            Transaction.Commit()

            '新しく画面上に表示
            SetKaijyoList()
            Call dataInit()

        Catch ex As Exception
            Me.MessageProvider("E9014", ex.Message).Show()
            'ロールバック
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try

    End Sub

    ''' <summary>
    ''' クリアボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        dataInit()
    End Sub

    ''' <summary>
    ''' 入力項目と選択状態を初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub dataInit()

        ' Redraw is suspended while the inputs, error colours and grid selection are reset, then
        ' turned back on.
        Me.spd01.AutoRedraw = False
        txt01.Value = String.Empty
        txt02.Value = String.Empty
        Me.Body.ClearColor()
        spd01.SelectOff()
        Me.spd01.AutoRedraw = True

        txt01.Focus()

    End Sub


    ''' <summary>
    ''' 戻るボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Passes the form's type, not the button, as sender to ToolStripMenuItem_Click.
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If spd01.Rows.SelectedIndex <> -1 Then
            ' Moves only the selected grid row; the new order is saved only through btn01.
            spd01.MoveUp()
            spd01.Focus()
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If spd01.Rows.SelectedIndex <> -1 Then
            spd01.MoveDown()
            spd01.Focus()
        End If
    End Sub

    Private Sub SBE002_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Hands this form's buttons to the shared key handler by argument position, with Nothing
        ' in each slot that has no button here.
        NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Me.btn01, Me.btnClear, Nothing, Nothing, Me.btnAdd, Me.btnModify, Me.btnDelete, Me.btnClose)

    End Sub

    Private Sub btnCSVInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSVInput.Click
        Dim dt As DataTable
        Using bl As New SBE002Service
            dt = bl.GetKaijyoListAll_Excel()
        End Using

        Dim bResult As Boolean

        ' The input button uses Mode 0; the same full table is given as both the import and export
        ' source, and the grid is reloaded after the dialog closes, whatever its result.
        Using frmpopup As New Excel_Import_Export_KAIJO
            With frmpopup
                .Mode = "0"
                .Importdt = dt
                .Exportdt = dt
                .TableNM = "会場"
                .ShowDialog()
                bResult = .Result
            End With
        End Using

        Call SetKaijyoList()


    End Sub

    Private Sub SetPlayerList(teamNo As Integer)

    End Sub

    Private Sub btnCSVOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSVOutput.Click

        Dim dt As DataTable

        Using bl As New SBE002Service
            dt = bl.GetKaijyoListAll_Excel()
        End Using

        Dim bResult As Boolean

        ' The output button opens the same dialog with Mode 1, and the grid is not reloaded
        ' afterwards.
        Using frmpopup As New Excel_Import_Export_KAIJO
            With frmpopup
                .Mode = "1"
                .Importdt = dt
                .Exportdt = dt
                .TableNM = "会場"
                .ShowDialog()
                bResult = .Result
            End With
        End Using

    End Sub

#End Region

End Class
