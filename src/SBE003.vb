' Maintains the list of officials for a category chosen in cmb01, shown in the spread grid spd01
' and edited through txt01, txt02, txt03 and cmb02. Choosing a category advances Bodys and
' verifies Herder, and Herder_Verified then loads the grid and sets up the input area. The add,
' update, delete and order-save handlers share one pattern: they build a DataTable whose 表示順
' column holds display order, write it through SBE003Service inside the shared Transaction,
' commit, and reload the grid with SetYakuinList. Any exception rolls the transaction back and
' shows an error message. CSV and print buttons hand off to the Excel_Import_Export dialog and
' SBR005Service.
Imports NCCommonLib
Imports System.Text
Imports NC.Fx.Windows.Forms.FxSpread
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Imports System.ComponentModel
Imports NC.Fx.Utilities
Imports NC.Fx

Public Class SBE003
    ''' <summary>
    ''' One transaction object serves every write handler here; each handler begins it, commits only
    ''' after all its service calls succeed, and rolls it back in its Catch block.
    ''' </summary>
    Private Transaction As New FxTransaction
    ''' <summary>
    ''' Read once from settings; add and update compare it with the exact string "True", so any
    ''' other value, including the "FALSE" default set in OnLoad, keeps the input fields after
    ''' saving.
    ''' </summary>
    Private _Header_Clear As String = AppSettings.Instance.Header_Clear
    Private _IsBtnClick As Boolean = False

#Region "初期処理"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The three inputs tinted here are the ones this screen treats as required: the category
        ' filter, the category to register, and the name.
        cmb01.BackColor = Color.FromName(CType(AppSettings.Instance, AppSettings).RequiredFieldBackColor)
        cmb02.BackColor = Color.FromName(CType(AppSettings.Instance, AppSettings).RequiredFieldBackColor)
        txt01.BackColor = Color.FromName(CType(AppSettings.Instance, AppSettings).RequiredFieldBackColor)

    End Sub
#End Region

#Region "ユーザー プロシージャ"

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        _helpPos = AppSettings.Instance.HelpPOS_SBE003

        Me.Text = "審判・記録・放送員の登録"

        '再表示時の点滅対策
        spd01.HorizontalScroll.Visible = False

        'フォーカス制御                        
        spd01.NofocuseSelectBackColor = Color.FromName(AppSettings.Instance.SpreadSelectedColor)

        ' Category "0" is the all view, so this query checks whether any entry exists at all; CSV
        ' output stays disabled until one does, and SetYakuinList repeats the check after every
        ' reload.
        Dim tmptbl As DataTable
        Using svc As New SBE003Service
            tmptbl = svc.GetYakuinList("0")
        End Using

        If tmptbl Is Nothing OrElse tmptbl.Rows.Count = 0 Then
            btnCSVOutput.Enabled = False
        End If

        ' An empty or missing setting is replaced with "FALSE", which never matches the "True"
        ' test in the add and update handlers.
        If String.IsNullOrEmpty(_Header_Clear) Then
            _Header_Clear = "FALSE"
        End If

        '印刷範囲ComboBox選択インデックス
        cmbPrintHani.SelectedIndex = 0

        '印刷順ComboBox選択インデックス
        cmbPrint.SelectedIndex = 0

    End Sub

#End Region

#Region "区分のSelectedIndexChangedイベント"
    Private Sub cmb01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb01.SelectedIndexChanged

        '区分ComboBoxが無効の場合、何もしない
        If cmb01.Enabled = False Then
            Exit Sub
        End If

        ' The body is advanced before the header is verified without validation; this selection
        ' handler leads into Herder_Verified, where the grid for the chosen category is loaded.
        Bodys.MoveNext()
        Herder.VerifyNoValidation(FxBodyMoveEventArgs.Empty)
    End Sub
#End Region

#Region "Herder_Verifiedイベント"
    ''' <summary>
    ''' The first character of the cmb01 item is the category code. "0" opens cmb02 for free choice;
    ''' any other code locks cmb02 to index code-1, so code "3" selects the third item. The text
    ''' boxes are cleared in both cases.
    ''' </summary>
    Private Sub Herder_Verified(ByVal sender As Object, ByVal e As FxBodyMoveEventArgs) Handles Herder.Verified

        pnl07.Enabled = True

        'SpreadにDB値を表示
        SetYakuinList(cmb01.SelectedItem.ToString.Substring(0, 1))

        '全件の場合
        If cmb01.SelectedItem.ToString.Substring(0, 1) = "0" Then
            cmb02.Enabled = True
            cmb02.SelectedIndex = -1
            cmb02.Focus()
            '全件以外
        Else
            cmb02.SelectedIndex = Integer.Parse(cmb01.SelectedItem.ToString.Substring(0, 1)) - 1
            cmb02.Enabled = False
            txt01.Focus()
        End If

        txt01.Value = String.Empty
        txt02.Value = String.Empty
        txt03.Value = String.Empty

    End Sub

    ''' <summary>
    ''' Update, delete and order-save are enabled only when the shown category has rows, while CSV
    ''' output follows the whole list from a second query with "0", so it can stay enabled for an
    ''' empty category.
    ''' </summary>
    Private Sub SetYakuinList(ByVal kbnCd As String)

        Dim dt As DataTable = GetYakuinList(kbnCd)

        btnModify.Enabled = Not dt Is Nothing AndAlso dt.Rows.Count > 0
        btnDelete.Enabled = Not dt Is Nothing AndAlso dt.Rows.Count > 0
        btn01.Enabled = Not dt Is Nothing AndAlso dt.Rows.Count > 0

        spd01.MappingProvider("YakuinList").Import(dt)
        'CSV出力ボタンの有効/無効制御                        
        Using svc As New SBE003Service
            dt = svc.GetYakuinList("0")
        End Using
        btnCSVOutput.Enabled = Not dt Is Nothing AndAlso dt.Rows.Count > 0

    End Sub

    ''' <summary>
    ''' A new service is opened per call and disposed when the Using block exits, including on the
    ''' Return path.
    ''' </summary>
    Private Function GetYakuinList(ByVal kbnCd As String) As DataTable
        Using svc As New SBE003Service
            Return svc.GetYakuinList(kbnCd)
        End Using
    End Function
#End Region

#Region "Spread制御"
    '-----------------------------------------------
    'クリックイベント
    '-----------------------------------------------
    Private Sub spd01_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellClick

        '選択データを表示領域へ表示
        txt01.Value = spd01.Cells(e.Row, 1).Value.ToString
        txt02.Value = spd01.Cells(e.Row, 3).Value.ToString
        txt03.Value = spd01.Cells(e.Row, 7).Value.ToString
        ' Column 5 holds the category code, and cmb02 index is code-1, so code 2 selects index 1;
        ' columns 1, 3 and 7 supply the name, kana and English spelling.
        cmb02.SelectedIndex = Integer.Parse(spd01.Cells(e.Row, 5).Value.ToString()) - 1
        txt01.Focus()

    End Sub
#End Region

#Region "txt01_Verifing"
    Private Sub txt01_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txt01.Verifing

        ' The limit counts Shift_JIS bytes, not characters: full-width characters take two bytes,
        ' so ten of them fit and eleven fail, while half-width letters take one byte each.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt01.Value) > 20 Then
            txt01.SetError(Me.MessageProvider.Item("E0019", "20"))
            e.Cancel = True
        End If

    End Sub

#End Region

#Region "txt02_Verifing"
    Private Sub txt02_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txt02.Verifing

        ' The same 20-byte Shift_JIS limit applies to the kana field.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 20 Then
            txt02.SetError(Me.MessageProvider.Item("E0019", "20"))
            e.Cancel = True
        End If

    End Sub
#End Region

#Region "txt03_Verifing"
    Private Sub txt03_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txt03.Verifing

        ' The same 20-byte Shift_JIS limit applies to the English spelling.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt03.Value) > 20 Then
            txt03.SetError(Me.MessageProvider.Item("E0019", "20"))
            e.Cancel = True
        End If

        '選択されている場合
        If spd01.SelectedRecordIndex >= 0 Then
            '追加ボタンにフォーカスをセットする
            btnAdd.Focus()
        Else
            '戻るボタンにフォーカスをセットする
            btnBack.Focus()
        End If
    End Sub
#End Region

#Region "追加ボタン押下"
    ''' <summary>
    ''' Steps run in a fixed order: clear error colors, verify the body, confirm with Q0001, then
    ''' insert, renumber and update inside one transaction; every early exit resets _IsBtnClick
    ''' first.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        _IsBtnClick = True

        Body.ClearColor()

        If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            _IsBtnClick = False
            Exit Sub
        End If

        If Me.MessageProvider.Item("Q0001").Show = DialogResult.Cancel Then
            _IsBtnClick = False
            Exit Sub
        End If

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Cursor = Cursors.WaitCursor

        Try

            ' The category to insert is parsed from the first character of the cmb02 item, so a
            ' missing selection makes SelectedItem Nothing and the resulting exception lands in
            ' the Catch, which reports E9011 and rolls back.
            Using svc As New SBE003Service

                Dim seq As Integer = 0
                Dim startNo As Integer = 2

                ' With the ASC setting the new entry is inserted with display order 1, otherwise
                ' with seq, one past the shown entries (Rows.Count includes the title row). The
                ' renumbering below runs in both cases.
                seq = spd01.Rows.Count

                '並び順、昇順の場合
                If UCase(AppSettings.Instance.ShinpanTourokuSortOrder) = "ASC" Then

                    'データをINSERTする
                    svc.insert(Integer.Parse(cmb02.SelectedItem.ToString.Substring(0, 1)), txt01.Value, txt02.Value, 1, Transaction, txt03.Value)

                    '並び順、昇順以外の場合
                Else
                    startNo = 1
                    'データをINSERTする
                    svc.insert(Integer.Parse(cmb02.SelectedItem.ToString.Substring(0, 1)), txt01.Value, txt02.Value, seq, Transaction, txt03.Value)
                End If

                Dim dt As New DataTable
                Dim i As Integer
                Dim j As Integer

                '区分と登録する区分が一致の場合、または全件の場合
                If cmb01.SelectedItem.ToString.Substring(0, 1) = cmb02.SelectedItem.ToString.Substring(0, 1) OrElse cmb01.SelectedItem.ToString.Substring(0, 1) = "0" Then
                    ' This table is read from the grid before it is reloaded, so it lacks the row
                    ' just inserted. With the ASC setting, numbering from 2 leaves order 1 for the
                    ' new entry, and three shown rows become 2, 3, 4; otherwise they become 1, 2, 3.
                    ' In the all view the grid holds every category, so
                    ' the numbering runs across all of them.
                    dt = spd01.MappingProvider("YakuinList").ExportDataTable()
                    '区分が一致する場合
                    For i = 0 To dt.Rows.Count - 1
                        '表示順を更新するためspreadの値をコピー
                        dt.Rows(i).Item("表示順") = i + startNo
                    Next
                Else
                    '区分が一致しない場合
                    dt = GetYakuinList(cmb02.SelectedItem.ToString.Substring(0, 1))
                    ' The target category is not on screen here, so its rows are read from the
                    ' database and renumbered, starting at 2 with the ASC setting and at 1 otherwise.
                    For j = 0 To dt.Rows.Count - 1
                        '表示順を更新するためspreadの値をコピー
                        dt.Rows(j).Item("表示順") = j + startNo
                    Next
                End If

                ' An empty table is skipped, as when the first entry goes into an empty category
                ' and nothing else needs renumbering.
                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    'データをUPDATEする
                    svc.update(dt, Transaction)
                End If

            End Using

            Cursor = Cursors.Default
            ' Committing before the reload means SetYakuinList reads the inserted row and the new
            ' order back from the database.
            Me.Transaction.Commit()

            'SpreadにDB値を表示してフォーカスセット
            SetYakuinList(cmb01.SelectedItem.ToString.Substring(0, 1))

            If _Header_Clear = "True" Then dataInit()

            ' Focus goes to txt01 and then to cmb02; when cmb02 is disabled in a single-category
            ' view its Focus call has no effect and txt01 keeps focus, while in the all view focus
            ' ends on cmb02.
            txt01.Focus()
            cmb02.Focus()

        Catch ex As Exception

            ' Rolling back undoes the insert and the renumbering together, since both ran in the
            ' same transaction.
            Me.Cursor = Cursors.Default

            Me.MessageProvider.Item("E9011", ex.Message).Show()

            If Me.Transaction IsNot Nothing Then
                Me.Transaction.Rollback()
            End If
        End Try

        _IsBtnClick = False

    End Sub
#End Region

#Region "更新ボタン押下"
    ''' <summary>
    ''' A row must be selected (E0039) before verification and the Q0002 confirmation; the table to
    ''' save is built before the transaction begins.
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModify.Click

        _IsBtnClick = True

        Body.ClearColor()

        '行が選択されていない場合
        If spd01.Rows.SelectedIndex = -1 Then
            Me.MessageProvider.Item("E0039").Show()
            _IsBtnClick = False
            Exit Sub
        End If

        If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            _IsBtnClick = False
            Exit Sub
        End If

        If Me.MessageProvider.Item("Q0002").Show = DialogResult.Cancel Then
            _IsBtnClick = False
            Exit Sub
        End If

        Dim dt As New DataTable
        Dim i As Integer

        '選択した行の区分コードと選択された区分が一致の場合
        If spd01.Cells(spd01.Rows.SelectedIndex, 5).Value.ToString = cmb02.SelectedItem.ToString.Substring(0, 1) Then
            dt = spd01.MappingProvider("YakuinList").ExportDataTable()
            '区分が一致する場合
            For i = 0 To dt.Rows.Count - 1
                '表示順を更新するためspreadの値をコピー
                dt.Rows(i).Item("表示順") = i + 1
            Next

            With dt.Rows(spd01.Rows.SelectedIndex - 1)
                .Item("審判・記録員名") = txt01.Value
                .Item("仮名") = txt02.Value
                .Item("審判記録員英語表記") = txt03.Value
            End With

            '区分が一致しない場合
        Else

            ' When the category changes, the target category's rows are read from the database and
            ' renumbered from 2, and the edited entry, keyed by the number in grid column 6, is
            ' inserted at the top with order 1. Two existing rows thus become 2 and 3.
            dt = GetYakuinList(cmb02.SelectedItem.ToString.Substring(0, 1))

            Dim j As Integer
            For j = 0 To dt.Rows.Count - 1
                dt.Rows(j).Item("表示順") = j + 2
            Next

            Dim dr As DataRow = dt.NewRow

            dr.Item("審判・記録員番号") = spd01.Cells(spd01.Rows.SelectedIndex, 6).Value.ToString()
            dr.Item("審判・記録員名") = txt01.Value
            dr.Item("審判記録員英語表記") = txt03.Value
            dr.Item("仮名") = txt02.Value
            dr.Item("表示順") = 1
            dr.Item("区分コード") = Integer.Parse(cmb02.SelectedItem.ToString.Substring(0, 1))

            'データを挿入する
            dt.Rows.InsertAt(dr, 0)

        End If

        ' Only the service write runs inside the transaction; the table was prepared above,
        ' outside the Try block.
        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        'カーソルの変更
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Try
            Using svc As New SBE003Service
                'データをUPDATEする
                svc.update(dt, Transaction)
            End Using
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Me.Transaction.Commit()

            'SpreadにDB値を表示してフォーカスセット
            SetYakuinList(cmb01.SelectedItem.ToString.Substring(0, 1))

            ' Same exact-"True" test as in the add handler.
            If _Header_Clear = "True" Then dataInit()

            txt01.Focus()
            cmb02.Focus()

        Catch ex As Exception

            Me.Cursor = Cursors.Default
            ' 更新が失敗の場合メッセージを表示
            Me.MessageProvider.Item("E9012", ex.Message).Show()

            If Me.Transaction IsNot Nothing Then
                Me.Transaction.Rollback()
            End If
        End Try

        _IsBtnClick = False

    End Sub
#End Region

#Region "削除ボタン押下"
    ''' <summary>
    ''' Needs a selected row (E0048) and the Q0004 confirmation. The selected row is removed from
    ''' the exported table using the same one-off index mapping, and the remaining rows are
    ''' renumbered, so deleting the second of four rows leaves orders 1, 2, 3.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Body.ClearColor()

        If spd01.Rows.SelectedIndex = -1 Then
            Me.MessageProvider.Item("E0048").Show()
            Exit Sub
        End If

        If Me.MessageProvider.Item("Q0004").Show = DialogResult.Cancel Then
            Exit Sub
        End If

        Dim dt As DataTable = Me.spd01.MappingProvider("YakuinList").ExportDataTable()

        dt.Rows.RemoveAt(spd01.Rows.SelectedIndex - 1)

        Dim i As Integer

        For i = 0 To dt.Rows.Count - 1
            dt.Rows(i).Item("表示順") = i + 1
        Next

        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        'カーソルの変更
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Try
            Using svc As New SBE003Service
                ' The delete and the renumbering update share one transaction, so a failure in
                ' either leaves both the row and the old order in place.
                svc.delete(spd01.Cells(spd01.Rows.SelectedIndex, 6).Value.ToString, Transaction)
                ' Deleting the only row leaves an empty table, and the update is then skipped.
                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    svc.update(dt, Transaction)
                End If
            End Using

            Me.Cursor = System.Windows.Forms.Cursors.Default
            Me.Transaction.Commit()
            '画面をクリア
            SetYakuinList(cmb01.SelectedItem.ToString.Substring(0, 1))
            ' Unlike add and update, delete always clears the input area, regardless of
            ' _Header_Clear.
            dataInit()

        Catch ex As Exception

            Me.Cursor = Cursors.Default
            ' 削除が失敗の場合メッセージを表示
            Me.MessageProvider.Item("E9013", ex.Message).Show()

            If Me.Transaction IsNot Nothing Then
                Me.Transaction.Rollback()
            End If
        End Try
    End Sub
#End Region

#Region "並び順確定ボタン押下"
    ''' <summary>
    ''' Saves the grid's current order, as arranged by the up and down buttons or the kana sorts, as
    ''' 表示順 1..n; a grid showing C, A, B stores 1, 2, 3 in that order.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click

        If Me.MessageProvider.Item("Q0011").Show = DialogResult.Cancel Then
            Exit Sub
        End If

        Dim dt As DataTable = spd01.MappingProvider("YakuinList").ExportDataTable()
        Dim i As Integer

        For i = 0 To dt.Rows.Count - 1
            dt.Rows(i).Item("表示順") = i + 1
        Next

        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If

        Try
            Using svc As New SBE003Service
                'データをUPDATEする
                svc.update(dt, Transaction)
            End Using

            Me.Transaction.Commit()

            'SpreadにDB値を表示してフォーカスセット
            SetYakuinList(cmb01.SelectedItem.ToString.Substring(0, 1))

            dataInit()


        Catch ex As Exception
            Me.MessageProvider.Item("E9014", ex.Message).Show()

            If Me.Transaction IsNot Nothing Then
                Me.Transaction.Rollback()
            End If
        End Try

    End Sub
#End Region

#Region "クリアボタン押下"
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        dataInit()
    End Sub
#End Region

#Region "データの初期状態表示"
    ''' <summary>
    ''' Redraw is paused while the inputs and grid selection are cleared, then cmb02 is restored the
    ''' same way Herder_Verified sets it: open in the all view, locked to index code-1 otherwise.
    ''' </summary>
    Private Sub dataInit()

        '画面の再表示を停止
        spd01.AutoRedraw = False

        cmb02.SelectedIndex = -1
        txt01.Value = String.Empty
        txt02.Value = String.Empty
        txt03.Value = String.Empty

        Body.ClearColor()

        'Spreadのアクティブセル含む、すべての選択を解除する
        spd01.SelectOff()

        '画面の再表示を再開
        spd01.AutoRedraw = True


        '全件の場合
        If cmb01.SelectedItem.ToString.Substring(0, 1) = "0" Then
            cmb02.Enabled = True
            cmb02.SelectedIndex = -1
            cmb02.Focus()
            '全件以外
        Else
            cmb02.SelectedIndex = Integer.Parse(cmb01.SelectedItem.ToString.Substring(0, 1)) - 1
            cmb02.Enabled = False
            txt01.Focus()
        End If

    End Sub
#End Region

#Region "戻るボタン押下"
    ''' <summary>
    ''' Disables the input panel and moves back to the first body, returning control to the category
    ''' selection.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        '右Bodyコントロールを無効にする
        pnl07.Enabled = False
        '左Bodyコントロールを処理するBodyにしてVerifyを行う
        Bodys.MoveFirst()
    End Sub
#End Region

#Region "終了ボタン押下"
    ''' <summary>
    ''' Closing goes through the shared menu handler, passing this form's type as the sender.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '終了処理
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub
#End Region

#Region "上スクロール"
    ''' <summary>
    ''' Only a selected row can move, and the move changes grid order alone; btn01 or an update
    ''' saves it.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

        '選択されていない場合
        If spd01.Rows.SelectedIndex = -1 Then
            Exit Sub
        End If

        spd01.MoveUp()
        spd01.Focus()
    End Sub
#End Region

#Region "下スクロール"
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click

        '選択されていない場合
        If spd01.Rows.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' As with moving up, this changes only the grid order until it is saved.
        spd01.MoveDown()
        spd01.Focus()
    End Sub
#End Region

#Region "txt01_Enter"
    Private Sub txt01_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt01.Enter
        '入力モードの制御（IMEコントロールがない場合、使用                        
        KanaHenkan(txt01, txt02)
    End Sub
#End Region

#Region "氏名の空文字時に仮名項目をクリア"
    ''' <summary>
    ''' Emptying the name also empties the kana field, so a stale kana is never saved with a new
    ''' name.
    ''' </summary>
    Private Sub txt01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt01.TextChanged
        If sender.Equals(txt01) AndAlso txt01.Text.Length = 0 Then
            txt02.Text = String.Empty
        End If
    End Sub
#End Region

#Region "CSVINPUTボタン押下"
    ''' <summary>
    ''' The full list from GetYakuinList_Excel is given to the dialog as both the import and export
    ''' table; Mode "0" is the only difference from the output handler.
    ''' </summary>
    Private Sub btnCSVInput_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCSVInput.Click

        Dim dt As DataTable '//DBデータ
        Dim Result As Boolean '//結果
        '入出力を行う画面呼出し'
        Using svc As New SBE003Service
            dt = svc.GetYakuinList_Excel()
        End Using


        Using frm As New Excel_Import_Export()
            frm.Mode = "0"
            frm.Importdt = dt
            frm.Exportdt = dt
            frm.TableNM = "審判記録員"
            frm.ShowDialog()
            Result = frm.Result
        End Using

    End Sub

#End Region

#Region "CSVOUTPUTボタン押下"
    ''' <summary>
    ''' Same setup as the input handler but with Mode "1".
    ''' </summary>
    Private Sub btnCSVOutput_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCSVOutput.Click

        Dim dt As DataTable '//DBデータ
        Dim Result As Boolean '//結果
        '入出力を行う画面呼出し'
        Using svc As New SBE003Service
            dt = svc.GetYakuinList_Excel()
        End Using


        Using frm As New Excel_Import_Export()
            frm.Mode = "1"
            frm.Importdt = dt
            frm.Exportdt = dt
            frm.TableNM = "審判記録員"
            frm.ShowDialog()
            Result = frm.Result
        End Using

    End Sub

#End Region

#Region "ファンクションキー"
    ''' <summary>
    ''' Each button is passed in a fixed position to the shared helper, and the two Nothing entries
    ''' fill positions that have no button on this screen.
    ''' </summary>
    Private Sub SBE003_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        '共通部品呼び出し"
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, _
        btnPrint, _
        Nothing, _
        btnCSVInput, _
        btnCSVOutput, _
        btn01, _
        btnClear, _
        btnBack, _
        Nothing, _
        btnAdd, _
        btnModify, _
        btnDelete, _
        btnClose)

    End Sub
#End Region

#Region "カナ順並べ替えボタン押下"
    ''' <summary>
    ''' Sorting by category first keeps categories grouped in the all view, with kana ascending
    ''' inside each group. The result is only re-imported into the grid, not saved until btn01 or an
    ''' update writes it.
    ''' </summary>
    Private Sub btnKanaSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKanaSortAsc.Click

        Dim dt As DataTable = Me.spd01.MappingProvider("YakuinList").ExportDataTable()
        Dim dv As DataView = dt.DefaultView

        dv.Sort = "区分コード ASC,仮名 ASC"
        Me.spd01.MappingProvider("YakuinList").Import(dv.ToTable())

    End Sub
#End Region

#Region "カナ順並べ替えボタン押下"
    ''' <summary>
    ''' Same as the ascending sort but with kana in descending order within each category.
    ''' </summary>
    Private Sub btnKanaSortDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKanaSortDesc.Click

        Dim dt As DataTable = Me.spd01.MappingProvider("YakuinList").ExportDataTable()
        Dim dv As DataView = dt.DefaultView

        dv.Sort = "区分コード ASC,仮名 DESC"
        Me.spd01.MappingProvider("YakuinList").Import(dv.ToTable())

    End Sub
#End Region

#Region "印刷ボタン押下"
    ''' <summary>
    ''' Both print combos must have text (E1106 for range, E1101 for order). "登録順" sends order code
    ''' "0" and any other text sends "1", and the first character of the range text is passed as the
    ''' second argument.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If cmbPrintHani.Text = "" Then
            Me.MessageProvider.Item("E1106").Show()
            Exit Sub
        End If

        If cmbPrint.Text = "" Then
            Me.MessageProvider.Item("E1101").Show()
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        Using service As New SBR005Service

            If cmbPrint.Text = "登録順" Then
                service.PrintReport("0", cmbPrintHani.Text.Substring(0, 1))
            Else
                service.PrintReport("1", cmbPrintHani.Text.Substring(0, 1))
            End If

        End Using

        Cursor = Cursors.Default
    End Sub

#End Region

End Class
