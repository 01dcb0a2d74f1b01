' Saves the three record grids and supplies the menu handlers that add rows to them. Add first
' exports the new rows of spd01, spd02 and spd03, refuses an empty save in new mode, runs Verifing
' and asks for confirmation. It then merges the three exports into one DataTable and hands it to
' SBR017Service.deleteInsertLoop under the form's Transaction before reloading through SetData.
' Verifing walks each grid's edited rows and stops at the first cell that breaks a format rule or
' a Shift_JIS byte limit. Each menu item calls AddRow with its grid, group code, item ID and
' label, and the item ID decides which format Verifing demands of the 記録 cell.
Imports System.Text
Imports System.Text.RegularExpressions
Imports NC.Fx.Windows.Forms
Imports NCCommonLib

Partial Public Class SBR017
    Inherits NCCommonLib.AbsInputForm

#Region " Methods "

    ''' <summary>
    ''' 追加処理
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        '新規データチェック
        Dim newRecordGame As New DataTable
        Dim newRecord2 As New DataTable
        Dim newRecord3 As New DataTable

        ' Each grid is exported through its own mapping: spd01 uses "NewRecordGame" and the other
        ' two use "NewRecord". These copies serve only the emptiness check below; the save exports
        ' again after validation.
        newRecordGame = spd01.MappingProvider("NewRecordGame").ExportDataTable
        newRecord2 = spd02.MappingProvider("NewRecord").ExportDataTable
        newRecord3 = spd03.MappingProvider("NewRecord").ExportDataTable

        '新規モードの場合
        If Me.CrudMode = FxForm.CrudModeArgs.Newt Then
            ' In new mode a save needs at least one row in some grid. A table that is Nothing
            ' counts as empty, so three empty exports stop here with E9101 before any validation
            ' or prompt.
            If (newRecordGame Is Nothing OrElse newRecordGame.Rows.Count = 0) _
            AndAlso (newRecord2 Is Nothing OrElse newRecord2.Rows.Count = 0) _
            AndAlso (newRecord3 Is Nothing OrElse newRecord3.Rows.Count = 0) Then
                MessageProvider("E9101", New String() {"更新データがありません"}).Show()
                Exit Sub
            End If
        End If

        ' Validation runs before the confirmation prompt, so a bad cell is marked and reported
        ' without asking anything. Verifing shows its own message, so nothing more is shown here.
        If Verifing() = False Then Exit Sub

        ' Only Cancel aborts; any other answer goes on to the save.
        If MessageProvider("Q0002").Show() = DialogResult.Cancel Then Exit Sub

        ' Refresh repaints the form so the wait cursor shows before the save starts.
        Cursor = Cursors.WaitCursor
        Refresh()

        Try
            Dim dt As New DataTable
            ' The save uses fresh exports taken after Verifing, which may have rewritten some 記録
            ' values into a normalised form. Merge appends the rows of spd02 and spd03 to the
            ' spd01 table. With DataTable.Merge defaults, columns missing from the target are
            ' added, so one table carries the rows of all three grids.
            dt = spd01.MappingProvider("NewRecordGame").ExportDataTable
            dt.Merge(spd02.MappingProvider("NewRecord").ExportDataTable)
            dt.Merge(spd03.MappingProvider("NewRecord").ExportDataTable)

            ' A transaction is opened only when Transaction exists. deleteInsertLoop receives the
            ' same object, so its deletes and inserts share the commit or rollback below.
            If Not Transaction Is Nothing Then Transaction.BeginTransaction()

            Dim baseService As New SBR017Service
            ' The inner Finally disposes the service whether or not deleteInsertLoop throws. The
            ' exception itself still reaches the outer Catch.
            Try
                baseService.deleteInsertLoop(dt, Transaction)
            Finally
                If Not baseService Is Nothing Then baseService.Dispose()
            End Try

            ' The cursor is reset before the success dialog so the dialog does not appear under a
            ' wait cursor. The commit follows the message; if the commit throws, the Catch below
            ' still reports the error and rolls back.
            Cursor = Cursors.Default
            MessageProvider("I0001").Show()
            Transaction.Commit()

            ' The grids are reloaded only after a successful commit, so they show the saved state.
            Call SetData()
        Catch ex As Exception
            ' Failures from the merge, the service or the commit land here. The exception text is
            ' shown through E9012 and any transaction is rolled back. SetData is skipped, so the
            ' grids keep the user's input for another try.
            Cursor = Cursors.Default
            MessageProvider("E9012", New String() {ex.Message}).Show()
            If Not Transaction Is Nothing Then Transaction.Rollback()
        End Try
    End Sub


    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    Private Function Verifing() As Boolean
        ' These variables are scratch values reused for every row of all three grids; the TryParse
        ' calls write into intValue and dblValue.
        Dim strValue As String = String.Empty
        Dim intValue As Integer = 0
        Dim dblValue As Double = 0

        ' Colouring on Body is cleared before any check runs, so only the errors found in this
        ' pass are marked.
        Body.ClearColor()

        ' Rows run from 0 to Rows.Count - 2, so the last row is never checked: with 5 rows, i
        ' takes 0 to 3. Only rows whose column-2 cell has Edit set are examined, and the same gate
        ' is used for spd02 and spd03.
        For i As Integer = 0 To spd01.Rows.Count - 2
            If spd01.Cells(i, 2).Edit Then
                strValue = spd01.Cells(i, "記録").Value.ToString

                ' An empty 記録 skips both the format check and its 10-byte check. The other columns
                ' of the row are still checked below.
                If Not String.IsNullOrEmpty(strValue) Then
                    ' Items 100, 101 and 102 (the three time records added from the menu) must be
                    ' h:mm or hh:mm. The hour is 0 to 99 with no leading zero on two digits, and
                    ' the minutes are 00 to 59. For example, "2:05" and "12:30" pass, while
                    ' "02:05", "12:60" and "1230" fail.
                    If spd01.Cells(i, "項目ID").Value.ToString = "100" OrElse spd01.Cells(i, "項目ID").Value.ToString = "101" OrElse spd01.Cells(i, "項目ID").Value.ToString = "102" Then
                        If Not Regex.IsMatch(strValue, "^([1-9][0-9]|[0-9]):[0-5][0-9]$") Then
                            spd01.SetError(i + 1, 2, MessageProvider("E9101", New String() {"時間を hh:mm で入力して下さい"}))
                            MessageProvider("E9101", New String() {"時間を hh:mm で入力して下さい"}).Show()
                            Return False
                        End If
                    ElseIf Int32.TryParse(strValue, intValue) Then
                        spd01.Cells(i + 1, 2).Value = intValue
                    Else
                        spd01.SetError(i + 1, 2, MessageProvider("E0008"))
                        MessageProvider("E0008").Show()
                        Return False
                    End If

                    ' Byte limits are counted in Shift_JIS, where a full-width character takes two
                    ' bytes. The 10-byte limit therefore allows ten half-width digits or five
                    ' full-width characters. The check measures the text as typed, not the value
                    ' written back.
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(strValue) > 10 Then
                        spd01.SetError(i + 1, 2, MessageProvider("E0019", New String() {"10"}))
                        MessageProvider("E0019", New String() {"10"}).Show()
                        Return False
                    End If
                End If

                ' The remaining checks run even when 記録 is empty and apply each column's own limit
                ' in turn. The column passed to SetError goes from 3 for 記録１ to 10 for 試合番号. The
                ' first breach returns False, so later cells and rows are not checked.
                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "記録１").Value.ToString) > 3 Then
                    spd01.SetError(i + 1, 3, MessageProvider("E0019", New String() {"3"}))
                    MessageProvider("E0019", New String() {"3"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "チーム名１").Value.ToString) > 100 Then
                    spd01.SetError(i + 1, 4, MessageProvider("E0019", New String() {"100"}))
                    MessageProvider("E0019", New String() {"100"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "先合計").Value.ToString) > 5 Then
                    spd01.SetError(i + 1, 5, MessageProvider("E0019", New String() {"5"}))
                    MessageProvider("E0019", New String() {"5"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "後合計").Value.ToString) > 5 Then
                    spd01.SetError(i + 1, 6, MessageProvider("E0019", New String() {"5"}))
                    MessageProvider("E0019", New String() {"5"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "チーム名２").Value.ToString) > 48 Then
                    spd01.SetError(i + 1, 7, MessageProvider("E0019", New String() {"48"}))
                    MessageProvider("E0019", New String() {"48"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "記録２").Value.ToString) > 3 Then
                    spd01.SetError(i + 1, 8, MessageProvider("E0019", New String() {"3"}))
                    MessageProvider("E0019", New String() {"3"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "年度").Value.ToString) > 4 Then
                    spd01.SetError(i + 1, 9, MessageProvider("E0019", New String() {"4"}))
                    MessageProvider("E0019", New String() {"4"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(i, "試合番号").Value.ToString) > 5 Then
                    spd01.SetError(i + 1, 10, MessageProvider("E0019", New String() {"5"}))
                    MessageProvider("E0019", New String() {"5"}).Show()
                    Return False
                End If

            End If
        Next

        ' Rows in spd02 get byte-length checks only. 記録 is not type-checked here, so any text of
        ' up to 10 bytes is accepted; errors are marked in columns 2 to 6.
        For i As Integer = 0 To spd02.Rows.Count - 2
            If spd02.Cells(i, 2).Edit Then
                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(i, "記録").Value.ToString) > 10 Then
                    spd02.SetError(i + 1, 2, MessageProvider("E0019", New String() {"10"}))
                    MessageProvider("E0019", New String() {"10"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(i, "チーム名１").Value.ToString) > 100 Then
                    spd02.SetError(i + 1, 3, MessageProvider("E0019", New String() {"100"}))
                    MessageProvider("E0019", New String() {"100"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(i, "チーム名２").Value.ToString) > 48 Then
                    spd02.SetError(i + 1, 4, MessageProvider("E0019", New String() {"48"}))
                    MessageProvider("E0019", New String() {"48"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(i, "年度").Value.ToString) > 4 Then
                    spd02.SetError(i + 1, 5, MessageProvider("E0019", New String() {"4"}))
                    MessageProvider("E0019", New String() {"4"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(i, "試合番号").Value.ToString) > 5 Then
                    spd02.SetError(i + 1, 6, MessageProvider("E0019", New String() {"5"}))
                    MessageProvider("E0019", New String() {"5"}).Show()
                    Return False
                End If
            End If
        Next

        For i As Integer = 0 To spd03.Rows.Count - 2
            If spd03.Cells(i, 2).Edit Then
                strValue = spd03.Cells(i, "記録").Value.ToString

                If Not String.IsNullOrEmpty(strValue) Then
                    ' Items 300 and 301 take a decimal value, rewritten with three decimals:
                    ' "0.35" becomes "0.350" and "1" becomes "1.000". Text that does not parse
                    ' fails with E0008.
                    If spd03.Cells(i, "項目ID").Value.ToString = "300" OrElse spd03.Cells(i, "項目ID").Value.ToString = "301" Then
                        If Double.TryParse(strValue, dblValue) Then
                            spd03.Cells(i + 1, 2).Value = dblValue.ToString("0.000")
                        Else
                            spd03.SetError(i + 1, 2, MessageProvider("E0008"))
                            MessageProvider("E0008").Show()
                            Return False
                        End If
                    ElseIf Int32.TryParse(strValue, intValue) Then
                        spd03.Cells(i + 1, 2).Value = intValue
                    Else
                        spd03.SetError(i + 1, 2, MessageProvider("E0008"))
                        MessageProvider("E0008").Show()
                        Return False
                    End If


                    ' The length is taken from the original input, so "1" passes even though it is
                    ' stored as "1.000".
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(strValue) > 10 Then
                        spd03.SetError(i + 1, 2, MessageProvider("E0019", New String() {"10"}))
                        MessageProvider("E0019", New String() {"10"}).Show()
                        Return False
                    End If
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(i, "チーム名１").Value.ToString) > 100 Then
                    spd03.SetError(i + 1, 3, MessageProvider("E0019", New String() {"100"}))
                    MessageProvider("E0019", New String() {"100"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(i, "チーム名２").Value.ToString) > 48 Then
                    spd03.SetError(i + 1, 4, MessageProvider("E0019", New String() {"48"}))
                    MessageProvider("E0019", New String() {"48"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(i, "年度").Value.ToString) > 4 Then
                    spd03.SetError(i + 1, 5, MessageProvider("E0019", New String() {"4"}))
                    MessageProvider("E0019", New String() {"4"}).Show()
                    Return False
                End If

                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(i, "試合番号").Value.ToString) > 5 Then
                    spd03.SetError(i + 1, 6, MessageProvider("E0019", New String() {"5"}))
                    MessageProvider("E0019", New String() {"5"}).Show()
                    Return False
                End If

                ' イニング exists only on spd03 and is limited to 10 bytes, with errors marked in
                ' column 7.
                If Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(i, "イニング").Value.ToString) > 10 Then
                    spd03.SetError(i + 1, 7, MessageProvider("E0019", New String() {"10"}))
                    MessageProvider("E0019", New String() {"10"}).Show()
                    Return False
                End If

            End If
        Next

        ' Reached only when every checked row of all three grids passed every rule.
        Return True
    End Function


    ''' <summary>
    ''' 閉じるボタンクリック時の処理を行います
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントソースデータ</param>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing is handed to the shared ToolStripMenuItem_Click, with the form's type passed as
        ' the sender instead of the button.
        Call ToolStripMenuItem_Click(Me.GetType(), e)
    End Sub


    Private Sub SBR017_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The buttons sit in fixed argument positions: btnPrint is the fourth argument, btnAdd the
        ' eleventh and btnClose the thirteenth, and every other position gets Nothing.
        ' functionKey_ButtonClick decides which key each position answers to.
        Call functionKey_ButtonClick(e, Nothing, Nothing, btnPrint, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnAdd, Nothing, btnClose)
    End Sub


    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Each menu item adds one row through AddRow. It passes the target grid, a group code
        ' matching that grid ("1" for spd01, "2" for spd02, "3" for spd03), the item ID, its label
        ' and a final number that is fixed per grid: 13 for spd01, 9 for spd02 and 10 for spd03.
        ' IDs 100 to 102 are the ones Verifing requires in hh:mm form.
        Call AddRow(spd01, "1", "100", "最短試合時間", 13)
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Call AddRow(spd01, "1", "101", "最長試合時間", 13)
    End Sub


    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Call AddRow(spd01, "1", "102", "最長延長時間", 13)
    End Sub


    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' From ID 103 on, spd01 items need an integer 記録 in Verifing.
        Call AddRow(spd01, "1", "103", "最長延長回数", 13)
    End Sub


    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Call AddRow(spd01, "1", "104", "最多安打試合", 13)
    End Sub


    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Call AddRow(spd01, "1", "105", "最小安打試合", 13)
    End Sub


    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Call AddRow(spd01, "1", "106", "最多得点試合", 13)
    End Sub


    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Call AddRow(spd01, "1", "107", "最多盗塁試合", 13)
    End Sub


    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Call AddRow(spd01, "1", "108", "最多犠打試合", 13)
    End Sub


    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Call AddRow(spd01, "1", "109", "最多四死球試合", 13)
    End Sub


    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Call AddRow(spd01, "1", "110", "最多三振試合", 13)
    End Sub


    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' Some items take their ID and label from form fields instead of literals. Spd02 rows are
        ' checked by byte length only, whatever ID they carry.
        Call AddRow(spd02, "2", Me._PerfectGameid, Me._PerfectGameNM, 9)
    End Sub


    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Call AddRow(spd02, "2", Me._NohitNorunid, Me._NohitNorunNM, 9)
    End Sub


    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Call AddRow(spd02, "2", "202", "最多奪三振(1試合)", 9)
    End Sub


    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Call AddRow(spd02, "2", "203", "最多奪三振(延長試合)", 9)
    End Sub


    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Call AddRow(spd02, "2", Me._MostConsecutiveStrikingOutId, Me._MostConsecutiveStrikingOutNm, 9)
    End Sub


    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Call AddRow(spd02, "2", "205", "最少投球数(1試合)", 9)
    End Sub


    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Call AddRow(spd02, "2", "206", "最多投球数(1試合)", 9)
    End Sub


    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Call AddRow(spd02, "2", "207", "最多投球数(延長試合)", 9)
    End Sub


    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        ' IDs 300 and 301 are the only spd03 items Verifing accepts as decimals, stored with three
        ' decimal places.
        Call AddRow(spd03, "3", "300", "最高打率(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Call AddRow(spd03, "3", "301", "最高打率(個人・大会)", 10)
    End Sub


    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' From 302 on, spd03 items need an integer 記録. Items whose ID comes from a field follow
        ' the same rule unless the field holds 300 or 301.
        Call AddRow(spd03, "3", "302", "最多打点数(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Call AddRow(spd03, "3", "303", "最多打点数(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' The ID and label come from form fields, so the integer-or-decimal choice in Verifing
        ' depends on the value held in _MostInningRBIId when the row is saved.
        Call AddRow(spd03, "3", Me._MostInningRBIId, Me._MostInningRBINm, 10)
    End Sub


    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Call AddRow(spd03, "3", "305", "最多得点(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Call AddRow(spd03, "3", "306", "最多得点(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        Call AddRow(spd03, "3", "307", "最多得点(1イニング)", 10)
    End Sub


    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Call AddRow(spd03, "3", "308", "最多本塁打(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Call AddRow(spd03, "3", "309", "最多本塁打(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Call AddRow(spd03, "3", Me._MostHomeRunId, Me._MostHomeRunNm, 10)
    End Sub


    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Call AddRow(spd03, "3", "311", "最多本塁打(本塁打･大会)", 10)
    End Sub


    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Call AddRow(spd03, "3", "312", "最多本塁打(チーム･大会)", 10)
    End Sub


    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Call AddRow(spd03, "3", "313", "最多本塁打(個人･大会)", 10)
    End Sub


    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Call AddRow(spd03, "3", Me._GrandSlamHomerId, Me._GrandSlamHomerNm, 10)
    End Sub


    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Call AddRow(spd03, "3", "315", "最多三塁打(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        Call AddRow(spd03, "3", "316", "最多三塁打(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        Call AddRow(spd03, "3", Me._MostThreeBaseHitId, Me._MostThreeBaseHitNm, 10)
    End Sub


    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Call AddRow(spd03, "3", "318", "最多二塁打(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        Call AddRow(spd03, "3", "319", "最多二塁打(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        Call AddRow(spd03, "3", Me._MostTwoBaseHitId, Me._MostTwoBaseHitNm, 10)
    End Sub


    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        Call AddRow(spd03, "3", "321", "最多安打数(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        Call AddRow(spd03, "3", "322", "最多安打数(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        Call AddRow(spd03, "3", Me._MostHitId, Me._MostHitNm, 10)
    End Sub


    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        Call AddRow(spd03, "3", Me._MostConsecutiveHitByPlayerId, Me._MostConsecutiveHitByPlayerNm, 10)
    End Sub


    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        Call AddRow(spd03, "3", Me._MostConsecutiveHitByTeamId, Me._MostConsecutiveHitByTeamNm, 10)
    End Sub


    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        Call AddRow(spd03, "3", Me._CycleHitId, Me._CycleHitNm, 10)
    End Sub


    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Call AddRow(spd03, "3", "327", "最多盗塁数(個人・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        Call AddRow(spd03, "3", "328", "最多盗塁数(チーム・1試合)", 10)
    End Sub


    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        ' This is the last spd03 item. Like the others, its row is checked and saved only when Add
        ' runs.
        Call AddRow(spd03, "3", Me._MostStealId, Me._MostStealNm, 10)
    End Sub

#End Region

End Class
