' Loads one stored game record into this score-entry form and checks each field before the
' framework accepts it. SetFormData sends the record's single row to the "Form" mapping, adds a
' second row so the other side's innings sit under the same column names, and imports both rows
' into the spd02 grid. It then selects the matching combo entries and saves what both mappings
' export into _FormDt and _ScoreDT. Each Verifing handler sets an error and cancels when a value
' is a used game number, too long in Shift_JIS bytes or a malformed time. Grid edits run through
' spd02_CellVerifing and then ScoreCheck, which also rewrites the score cells.
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows
Imports NCCommonLib.NCCommon
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports NC.Fx.Utilities

Partial Public Class SBE006
    Inherits NCCommonLib.AbsInputForm


    ''' <summary>
    ''' Expects gameInfoDt to hold at least one row. Row 0 is the record as loaded, and row 1 is
    ''' built here from row 0's 後 columns so that the "Score" mapping reads the second side through
    ''' the same 先 column names.
    ''' </summary>
    Private Sub SetFormData(ByVal gameInfoDt As DataTable)
        ' The form mapping is imported before the extra row is added, so the form fields see only
        ' the original record.
        MappingProvider("Form").Import(gameInfoDt)

        '取り込んだ table で後攻のデータを先攻にコピーする
        gameInfoDt.Rows.Add()

        ' The 14 score columns use full-width digits in their names, so StrConv with vbWide turns
        ' 1 into "１" and builds names like "後１" and "先１".
        For i As Integer = 1 To 14
            gameInfoDt.Rows(1).Item("先" + StrConv(i.ToString(), vbWide, 0)) = gameInfoDt.Rows(0).Item("後" + StrConv(i.ToString(), vbWide, 0)).ToString()

        Next

        ' The team number is copied only when チーム番号2 has a value; otherwise row 1 keeps whatever
        ' the new row holds by default.
        If Not String.IsNullOrEmpty(gameInfoDt.Rows(0).Item("チーム番号2").ToString()) Then
            gameInfoDt.Rows(1).Item("チーム番号") = gameInfoDt.Rows(0).Item("チーム番号2").ToString()
        End If

        ' An empty 後合計表示 means no total should show, so 先合計 on row 1 gets DBNull rather than the
        ' 後合計 text.
        If String.IsNullOrEmpty(gameInfoDt.Rows(0).Item("後合計表示").ToString()) Then
            gameInfoDt.Rows(1).Item("先合計") = DBNull.Value
        Else
            gameInfoDt.Rows(1).Item("先合計") = gameInfoDt.Rows(0).Item("後合計").ToString()
        End If

        ' Row 0 and row 1 feed grid rows 2 and 3 through the Score mapping, which the header label
        ' set next and the checks on rows 2 and 3 depend on.
        spd02.MappingProvider("Score").Import(gameInfoDt)

        spd02.Cells(3, 0).Value = "後攻"

        If Not gameInfoDt Is Nothing AndAlso _
           gameInfoDt.Rows.Count > 0 Then

            Dim dt As DataTable
            Dim i As Integer

            ' Each combo is found in two steps: its Text is set first, so a value missing from the
            ' list still shows, and then the matching row in its DataSource is selected. If
            ' nothing matches, SelectedIndex is left as it was.
            dt = CType(cmb01.DataSource, DataTable)
            cmb01.Text = gameInfoDt.Rows(0).Item("第　回戦").ToString()
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("ｎ回戦").ToString() = gameInfoDt.Rows(0).Item("第　回戦").ToString() Then
                    cmb01.SelectedIndex = i
                    Exit For
                End If
            Next

            ' This loop matches 風力 against the ｎ回戦 column of cmb02's own data source, so the
            ' column names used must exist in whatever table is bound to cmb02.
            dt = CType(cmb02.DataSource, DataTable)
            cmb02.Text = gameInfoDt.Rows(0).Item("風力").ToString()
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("ｎ回戦").ToString() = gameInfoDt.Rows(0).Item("風力").ToString() Then
                    cmb02.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb03.DataSource, DataTable)
            cmb03.Text = gameInfoDt.Rows(0).Item("球場名").ToString()
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("会場名").ToString() = gameInfoDt.Rows(0).Item("球場名").ToString() Then
                    cmb03.SelectedIndex = i
                    Exit For
                End If
            Next

            ' cmb04 through cmb11 only set SelectedIndex, with no Text fallback, so a stored name
            ' that is not in the list leaves the combo's earlier selection in place.
            dt = CType(cmb04.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("球審").ToString() Then
                    cmb04.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb05.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("副審１").ToString() Then
                    cmb05.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb06.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("副審２").ToString() Then
                    cmb06.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb07.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("一塁").ToString() Then
                    cmb07.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb08.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("二塁").ToString() Then
                    cmb08.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb09.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("三塁").ToString() Then
                    cmb09.SelectedIndex = i
                    Exit For
                End If
            Next

            dt = CType(cmb10.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("記録").ToString() Then
                    cmb10.SelectedIndex = i
                    Exit For
                End If
            Next

            ' cmb11 is compared on the 審判・記録員名 column against the 天候 field, just as the umpire
            ' combos are.
            dt = CType(cmb11.DataSource, DataTable)
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("審判・記録員名").ToString() = gameInfoDt.Rows(0).Item("天候").ToString() Then
                    cmb11.SelectedIndex = i
                    Exit For
                End If
            Next

            ' cmb12 matches on its VALUE column. Changing the selection here also fires
            ' cmb12_SelectedValueChanged, which fills txt07.
            dt = CType(cmb12.DataSource, DataTable)
            cmb12.Text = gameInfoDt.Rows(0).Item("コールド").ToString()
            For i = 0 To dt.Rows.Count - 1
                If dt.Rows(i).Item("VALUE").ToString() = gameInfoDt.Rows(0).Item("コールド").ToString() Then
                    cmb12.SelectedIndex = i
                    Exit For
                End If
            Next

        End If


        '初回登録時２行目には何も入力されていないため、時刻の初期値をセット
        If String.IsNullOrEmpty(txt06.Value) Then
            ' A time of "00:00" fits the hh:mm pattern in txt04txt05txt06_Verifing, so the default
            ' passes validation.
            txt06.Value = "00:00"
        End If


        ' Both snapshots are taken after the defaults above have been applied, so they hold the
        ' state as loaded and prepared rather than the raw record.
        _FormDt = MappingProvider("Form").ExportDataTable()
        _ScoreDT = spd02.MappingProvider("Score").ExportDataTable()

        '没収の場合、スコア入力不可のコントロールをロック
        If spd02.Cells(2, 15).Value.ToString() = "　" OrElse _
                spd02.Cells(3, 15).Value.ToString() = "　" Then
            ' A full-width space in column 15 of either team row is treated as the forfeit mark.
            ' Score editing is locked, and cmb12's text is overwritten after its earlier
            ' selection.
            Call scoreEdit(False)
            cmb12.Text = "没収試合"
        End If

    End Sub

#Region "イベント処理"
    ''' <summary>
    ''' Adjusts buttons and field access each time the body moves, based on the current CrudMode.
    ''' </summary>
    Private Sub SBE006_BodyMoved(ByVal sender As Object, _
                                 ByVal newIndex As Integer) _
                            Handles Me.BodyMoved

        ' Add mode locks the game number field and allows only the selected-delete button. Modify
        ' mode moves the spd01 selection to the row given by txt01. List mode turns
        ' selected-delete back on.
        Select Case CrudMode
            Case FxForm.CrudModeArgs.Add
                '追加ボタン押下時、試合No入力不可
                txt02.Enabled = False
                txt03.Focus()
                btnModify.Enabled = False
                btnDelete.Enabled = False
                btn_SelectDel.Enabled = True
            ' Integer.Parse throws if txt01.Text is not a whole number, so txt01 must hold the row
            ' index whenever Modify mode is entered.
            Case FxForm.CrudModeArgs.Modify
                'spd01上で選択した行にカーソルを移動
                spd01.Rows.SelectedIndex = Integer.Parse(txt01.Text)
                btnAdd.Enabled = False
                btn_SelectDel.Enabled = False
            Case FxForm.CrudModeArgs.List
                btn_SelectDel.Enabled = True
        End Select

    End Sub


    ''' <summary>
    ''' コールドが選択されたら表示イニング数をセットする。
    ''' </summary>
    Private Sub cmb12_SelectedValueChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles cmb12.SelectedValueChanged

        ' Starts from lbl26's text with "回から" removed, so if no cold-game choice matches below,
        ' txt07 falls back to that label's number.
        txt07.Value = lbl26.Value.Replace("回から", "")

        If cmb12.SelectedIndex <> -1 Then

            For i As Integer = 3 To 7

                ' Compares the first character of the selected value with full-width "３" to "７"
                ' and writes the half-width digit. For example, a value starting with "５" sets
                ' txt07 to "5". Any other first character leaves the lbl26 fallback in place.
                If cmb12.SelectedValue.ToString().Substring(0, 1) = StrConv(i.ToString(), vbWide, 0) Then
                    txt07.Value = i.ToString()

                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Rejects a game number that is already stored under a different record, then enforces a
    ''' 3-byte Shift_JIS limit.
    ''' </summary>
    Private Sub txt02_Verifing(ByVal sender As Object, _
                               ByVal e As System.ComponentModel.CancelEventArgs) _
                                Handles txt02.Verifing


        Dim oldGameInfoDt As DataTable = Nothing
        Dim gameNo As Integer

        ' The database lookup runs only when the text parses as an integer, so non-numeric input
        ' skips the duplicate check and goes straight to the length check.
        If Integer.TryParse(txt02.Value, gameNo) Then
            Using bizSBE006 As New SBE006Service
                oldGameInfoDt = bizSBE006.GetGameInfo(gameNo)
            End Using
        End If

        '>DBに、既に登録されている試合No場合（編集中の試合No自身は除く）
        If Not oldGameInfoDt Is Nothing AndAlso _
            oldGameInfoDt.Rows.Count > 0 AndAlso _
            txt01.Value <> txt02.Value Then

            ' Comparing txt01 with txt02 lets a record keep its own game number while being edited
            ' without clashing with itself.
            txt02.SetError(MessageProvider("E0047"))
            e.Cancel = True
            Exit Sub
        End If

        ' Shift_JIS counts a full-width character as 2 bytes, so "123" is 3 bytes and passes,
        ' while "１２" is 4 bytes and fails.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 3 Then
            txt02.SetError(MessageProvider("E0019", {"3"}))
            e.Cancel = True
            Exit Sub
        End If

        ' Stored only after both checks pass, so the saved scroll target is always an accepted
        ' game number.
        _spd01_ScrollPosition_GameNo = txt02.Text

    End Sub

    Private Sub txt03_Verifing(ByVal sender As Object, _
                               ByVal e As System.ComponentModel.CancelEventArgs) _
                                Handles txt03.Verifing

        ' Same byte-count rule with a limit of 4. The number passed to E0019 must match the limit
        ' in the condition.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt03.Value) > 4 Then
            txt03.SetError(MessageProvider("E0019", {"4"}))
            e.Cancel = True
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' cmb01 and cmb02 allow 16 bytes, which is 8 full-width characters. The check uses Text, so
    ''' typed values that are not in the list are measured too.
    ''' </summary>
    Private Sub cmb01_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb01.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb01.Text) > 16 Then
            cmb01.SetError(MessageProvider("E0019", {"16"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub cmb02_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb02.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb02.Text) > 16 Then
            cmb02.SetError(MessageProvider("E0019", {"16"}))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The venue combo allows 60 bytes.
    ''' </summary>
    Private Sub cmb03_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb03.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb03.Text) > 60 Then
            cmb03.SetError(MessageProvider("E0019", {"60"}))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Shared by the three time fields. Empty is allowed, and anything else must be H:MM or HH:MM
    ''' with hours 0–23. "9:05" and "23:59" pass, while "24:00" and "9:5" are rejected.
    ''' </summary>
    Private Sub txt04txt05txt06_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt06.Verifing, txt05.Verifing, txt04.Verifing
        Dim txtbox As FxTextBox = DirectCast(sender, FxTextBox)

        If Not String.IsNullOrEmpty(txtbox.Value) Then
            If Not Regex.IsMatch(txtbox.Value, "^([0-1][0-9]|[2][0-3]|[0-9]):[0-5][0-9]$") Then
                txtbox.SetError(MessageProvider("E9101", {"時刻を hh:mm で入力して下さい"}))
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only after a time value passes the Verifing check above.
    ''' </summary>
    Private Sub txt04_Verified(ByVal sender As Object, _
                               ByVal e As System.EventArgs) _
                                Handles txt06.Verified, txt05.Verified, txt04.Verified


        SetGameTime()

    End Sub

    ''' <summary>
    ''' cmb04 through cmb11 each allow 20 bytes, which is 10 full-width characters.
    ''' </summary>
    Private Sub cmb04_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb04.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb04.Text) > 20 Then
            cmb04.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub cmb05_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb05.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb05.Text) > 20 Then
            cmb05.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub cmb06_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb06.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb06.Text) > 20 Then
            cmb06.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub cmb07_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb07.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb07.Text) > 20 Then
            cmb07.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub cmb08_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb08.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb08.Text) > 20 Then
            cmb08.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub cmb09_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb09.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb09.Text) > 20 Then
            cmb09.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub cmb10_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb10.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb10.Text) > 20 Then
            cmb10.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub cmb11_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb11.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb11.Text) > 20 Then
            cmb11.SetError(MessageProvider("E0019", {"20"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' cmb12 allows 28 bytes, enough for longer cold-game labels.
    ''' </summary>
    Private Sub cmb12_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb12.Verifing
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb12.Text) > 28 Then
            cmb12.SetError(MessageProvider("E0019", {"28"}))
            e.Cancel = True
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Runs on every grid cell edit, but it checks the whole grid. Both team cells in column 1 must
    ''' be filled and different before the score cells are checked.
    ''' </summary>
    Private Sub spd02_CellVerifing(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) _
                                Handles spd02.CellVerifing

        '>nullチェック
        If String.IsNullOrEmpty(spd02.Cells(2, 1).Value.ToString()) Then
            spd02.SetError(2, 1, MessageProvider("E0035"))
            e.Cancel = True
            Exit Sub
        End If

        If String.IsNullOrEmpty(spd02.Cells(3, 1).Value.ToString()) Then
            spd02.SetError(3, 1, MessageProvider("E0035"))
            e.Cancel = True
            Exit Sub
        End If

        'チーム番号検証
        If spd02.Cells(2, 1).Value.ToString() = spd02.Cells(3, 1).Value.ToString() Then
            spd02.SetError(2, 1, MessageProvider("E9101", {"同一のチームが設定されています。"}))
            e.Cancel = True
            Exit Sub
        End If

        '得点データのチェック
        If ScoreCheck() = False Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Walks columns 2 to 15 for both team rows. It stops at the first bad cell with an error set
    ''' on it; otherwise it tidies each cell's number and returns True.
    ''' </summary>
    Private Function ScoreCheck() As Boolean

        Dim intScore As Integer
        Dim strScore As String
        Dim retTxt As String
        Dim numTxt As String
        Dim numScore As Integer
        Dim lngLen As Integer         '項目の長さ
        Dim rptNum As Integer

        ' Clears old grid errors first, so only the cell that fails this pass is marked.
        spd02.ClearError()

        ' Cells before the one that fails have already been rewritten by the step below, so a
        ' False result can still leave earlier cells changed.
        For rptNum = 2 To 15

            '先攻得点（入力値の末尾が"x","X"の場合、末尾を除去し残りが数値、かつ長さが０より大きい場合と長さ１の場合）
            strScore = spd02.Cells(2, rptNum).Value.ToString()
            ' Length minus one is the number of characters before a trailing x or X.
            lngLen = strScore.Length - 1

            ' Accepts a blank cell, a plain integer, or text ending in x or X. Trim drops
            ' whitespace, including full-width spaces, so the forfeit mark passes. "x5" fails
            ' here, while "5x" and "x" go on to the next branch.
            If NCCommonLib.NCCommon.Right(spd02.Cells(2, rptNum).Value.ToString(), 1) <> "x" AndAlso _
               NCCommonLib.NCCommon.Right(spd02.Cells(2, rptNum).Value.ToString(), 1) <> "X" AndAlso _
               spd02.Cells(2, rptNum).Value.ToString().Trim() <> "" AndAlso _
                Not Integer.TryParse(spd02.Cells(2, rptNum).Value.ToString(), intScore) Then
                spd02.SetError(2, rptNum, MessageProvider("E0036", {"数値, X, x のいずれかを入力してください。"}))
                Return False

            ElseIf NCCommonLib.NCCommon.Right(strScore, 1) = "x" Or NCCommonLib.NCCommon.Right(strScore, 1) = "X" Then
                ' A lone "x" (lngLen 0) is accepted. Longer text must be numeric before the x, so
                ' "3x" passes and "ax" fails.
                If lngLen <> 0 AndAlso NCCommonLib.NCCommon.IsNumeric(NCCommonLib.NCCommon.Mid(strScore, 1, lngLen)) = False Then
                    spd02.SetError(2, rptNum, MessageProvider("E0036", {"数値, X, x のいずれかを入力してください。"}))
                    Return False
                End If

            End If
            '後攻得点
            strScore = spd02.Cells(3, rptNum).Value.ToString()
            lngLen = strScore.Length - 1

            If NCCommonLib.NCCommon.Right(spd02.Cells(3, rptNum).Value.ToString(), 1) <> "x" AndAlso _
               NCCommonLib.NCCommon.Right(spd02.Cells(3, rptNum).Value.ToString(), 1) <> "X" AndAlso _
               spd02.Cells(3, rptNum).Value.ToString().Trim() <> "" AndAlso _
               Not Integer.TryParse(spd02.Cells(3, rptNum).Value.ToString(), intScore) Then

                spd02.SetError(3, rptNum, MessageProvider("E0036", {"数値, X, x のいずれかを入力してください。"}))
                Return False

            ElseIf NCCommonLib.NCCommon.Right(strScore, 1) = "x" Or NCCommonLib.NCCommon.Right(strScore, 1) = "X" Then
                If lngLen <> 0 AndAlso NCCommonLib.NCCommon.IsNumeric(NCCommonLib.NCCommon.Mid(strScore, 1, lngLen)) = False Then
                    spd02.SetError(3, rptNum, MessageProvider("E0036", {"数値, X, x のいずれかを入力してください。"}))
                    Return False
                End If

            End If


            '先攻得点
            retTxt = spd02.Cells(2, rptNum).Value.ToString()
            ' Strips x and X, parses the rest and puts the parsed form back. For example, "03x"
            ' gives numTxt "03", which parses to 3, so the cell becomes "3x". Text that does not
            ' parse, such as a blank, is written back unchanged.
            numTxt = spd02.Cells(2, rptNum).Value.ToString().Replace("x", "").Replace("X", "")
            If Not String.IsNullOrEmpty(numTxt) _
                AndAlso Integer.TryParse(numTxt, numScore) Then

                retTxt = retTxt.Replace(numTxt, numScore.ToString())
            End If
            spd02.Cells(2, rptNum).Value = retTxt

            '後攻得点
            retTxt = spd02.Cells(3, rptNum).Value.ToString()
            numTxt = spd02.Cells(3, rptNum).Value.ToString().Replace("x", "").Replace("X", "")
            If Not String.IsNullOrEmpty(numTxt) _
                 AndAlso Integer.TryParse(numTxt, numScore) Then

                retTxt = retTxt.Replace(numTxt, numScore.ToString())
            End If
            spd02.Cells(3, rptNum).Value = retTxt

        Next
        ' True only once every cell in both rows has passed both checks.
        Return True
    End Function
#End Region

End Class
