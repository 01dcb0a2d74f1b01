' Checks the three record grids (spd01, spd02, spd03) row by row, fills them from context-menu
' items, and routes the close, print and Excel buttons. Verifing stops at the first failed check:
' it marks the cell with SetError, shows the same message, and returns False. Along the way it
' writes the parsed numeric form of each record back into its grid. AddRow rebuilds a grid through
' its "NewRecord" mapping: export to a DataTable, append a row, sort, re-import, then select the
' added row. The print and Excel buttons both call SBR016Service.PrintReport_New and differ only
' in the Boolean they pass.
Imports NC.Fx.Utilities
Imports NC.Fx.Windows.Forms.FxSpread.FarPoint.Win.Spread.CellType
Imports NC.Fx.Data
Imports NCCommonLib
Imports SoftBallScore.SoftBallScoreEntities

Partial Public Class SBR018
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' Returns True only when every checked row of all three grids passes. The grids are checked in
    ''' the order spd01, spd02, spd03. Reads address a row by index and a column name. SetError and
    ''' the write-backs address row index + 1 and a fixed column number.
    ''' </summary>
    Private Function Verifing() As Boolean
        Dim errorMessage As String = String.Empty
        Dim intTemp As Integer = Nothing
        Dim dblTemp As Double = Nothing

        'エラーフィールドの色をクリア
        Body.ClearColor()

        '記録区分が１の場合
        For index As Integer = 0 To spd01.Rows.Count - 2

            ' Despite its name, errorMessage holds the record cell's text, not a message.
            errorMessage = spd01.Cells(index, "記録").Value.ToString

            ' The format and length checks on the record run only when it has text. An empty
            ' record skips straight to the other columns.
            If String.IsNullOrEmpty(errorMessage).Equals(False) Then
                '記録時間(項目ID 100,101,102)の場合hh:mmフォーマットのみ
                If spd01.Cells(index, "項目ID").Value.ToString() = "100" OrElse spd01.Cells(index, "項目ID").Value.ToString() = "101" OrElse spd01.Cells(index, "項目ID").Value.ToString() = "102" Then

                    ' Accepts hours as one digit, or two digits without a leading zero, then a
                    ' colon and minutes 00–59. For example "1:05" and "12:59" pass, while "01:05",
                    ' "100:00" and "1:60" fail. A time that passes is left as text and not written
                    ' back.
                    If System.Text.RegularExpressions.Regex.IsMatch(errorMessage, "^([1-9][0-9]|[0-9]):[0-5][0-9]$") Then

                    Else
                        spd01.SetError(index + 1, 2, MessageProvider("E9101", "時間を hh:mm で入力して下さい"))
                        MessageProvider("E9101", "時間を hh:mm で入力して下さい").Show()
                        Return False
                    End If

                Else
                    ' All other spd01 items must be whole numbers. Integer.TryParse allows
                    ' surrounding spaces and a sign, so " 007" passes and is written back as 7.
                    If Integer.TryParse(errorMessage, intTemp) Then
                        spd01.Cells(index + 1, 2).Value = intTemp
                    Else
                        spd01.SetError(index + 1, 2, MessageProvider("E0008"))
                        MessageProvider("E0008").Show()
                        Return False
                    End If
                End If

                ' The byte limit is measured on the text as typed, not on the value written back.
                ' Shift_JIS counts a full-width character as two bytes, so 10 bytes means 10
                ' half-width or 5 full-width characters.
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(errorMessage) > 10 Then
                    spd01.SetError(index + 1, 2, MessageProvider("E0019", "10"))
                    MessageProvider("E0019", "10").Show()
                    Return False
                End If

            End If

            ' These column checks run on every row whether or not the record is empty. Each limit
            ' is a Shift_JIS byte count, and the same number is passed to E0019 as the message
            ' argument.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "記録１").Value.ToString) > 3 Then
                spd01.SetError(index + 1, 3, MessageProvider("E0019", "3"))
                MessageProvider("E0019", "3").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "チーム名１").Value.ToString) > 100 Then
                spd01.SetError(index + 1, 4, MessageProvider("E0019", "100"))
                MessageProvider("E0019", "100").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "先合計").Value.ToString) > 5 Then
                spd01.SetError(index + 1, 5, MessageProvider("E0019", "5"))
                MessageProvider("E0019", "5").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "後合計").Value.ToString) > 5 Then
                spd01.SetError(index + 1, 6, MessageProvider("E0019", "5"))
                MessageProvider("E0019", "5").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "チーム名２").Value.ToString) > 48 Then
                spd01.SetError(index + 1, 7, MessageProvider("E0019", "48"))
                MessageProvider("E0019", "48").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "記録２").Value.ToString) > 3 Then
                spd01.SetError(index + 1, 8, MessageProvider("E0019", "3"))
                MessageProvider("E0019", "3").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "年度").Value.ToString) > 4 Then
                spd01.SetError(index + 1, 9, MessageProvider("E0019", "4"))
                MessageProvider("E0019", "4").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd01.Cells(index, "試合番号").Value.ToString) > 5 Then
                spd01.SetError(index + 1, 10, MessageProvider("E0019", "5"))
                MessageProvider("E0019", "5").Show()
                Return False
            End If

        Next

        '記録区分が２の場合
        For index As Integer = 0 To spd02.Rows.Count - 2
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(index, "記録").Value.ToString) > 10 Then
                spd02.SetError(index + 1, 2, MessageProvider("E0019", "10"))
                MessageProvider("E0019", "10").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(index, "チーム名１").Value.ToString) > 100 Then
                spd02.SetError(index + 1, 3, MessageProvider("E0019", "100"))
                MessageProvider("E0019", "100").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(index, "チーム名２").Value.ToString) > 48 Then
                spd02.SetError(index + 1, 4, MessageProvider("E0019", "48"))
                MessageProvider("E0019", "48").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(index, "年度").Value.ToString) > 4 Then
                spd02.SetError(index + 1, 5, MessageProvider("E0019", "4"))
                MessageProvider("E0019", "4").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd02.Cells(index, "試合番号").Value.ToString) > 5 Then
                spd02.SetError(index + 1, 6, MessageProvider("E0019", "5"))
                MessageProvider("E0019", "5").Show()
                Return False
            End If

        Next

        '記録区分が３の場合
        For index As Integer = 0 To spd03.Rows.Count - 2

            errorMessage = spd03.Cells(index, "記録").Value.ToString

            ' An empty record again skips both the parse and the record length check.
            If String.IsNullOrEmpty(errorMessage) = False Then

                ' Items 300 and 301 take decimals and are written back with three places. For
                ' example "0.3" becomes "0.300" and "0.33333" becomes "0.333". Every other spd03
                ' item must parse as a whole number.
                If spd03.Cells(index, "項目ID").Value.ToString = "300" OrElse spd03.Cells(index, "項目ID").Value.ToString = "301" Then
                    If Double.TryParse(errorMessage, dblTemp) Then
                        spd03.Cells(index + 1, 2).Value = dblTemp.ToString("0.000")
                    Else
                        spd03.SetError(index + 1, 2, MessageProvider("E0008"))
                        MessageProvider("E0008").Show()
                        Return False
                    End If
                Else
                    If Integer.TryParse(errorMessage, intTemp) Then
                        spd03.Cells(index + 1, 2).Value = intTemp
                    Else
                        spd03.SetError(index + 1, 2, MessageProvider("E0008"))
                        MessageProvider("E0008").Show()
                        Return False
                    End If
                End If

                ' The length check uses the original text. A value like "0.3" is checked as 3
                ' bytes, not as the 5 bytes of the formatted "0.300".
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(errorMessage) > 10 Then
                    spd03.SetError(index + 1, 2, MessageProvider("E0019", "10"))
                    MessageProvider("E0019", "10").Show()
                    Return False
                End If

            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(index, "チーム名１").Value.ToString) > 100 Then
                spd03.SetError(index + 1, 3, MessageProvider("E0019", "100"))
                MessageProvider("E0019", "100").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(index, "チーム名２").Value.ToString) > 48 Then
                spd03.SetError(index + 1, 4, MessageProvider("E0019", "48"))
                MessageProvider("E0019", "48").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(index, "年度").Value.ToString) > 4 Then
                spd03.SetError(index + 1, 5, MessageProvider("E0019", "4"))
                MessageProvider("E0019", "4").Show()
                Return False
            End If

            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(index, "試合番号").Value.ToString) > 5 Then
                spd03.SetError(index + 1, 6, MessageProvider("E0019", "5"))
                MessageProvider("E0019", "5").Show()
                Return False
            End If

            ' Only spd03 has the イニング column, limited to 10 bytes.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(spd03.Cells(index, "イニング").Value.ToString) > 10 Then
                spd03.SetError(index + 1, 7, MessageProvider("E0019", "10"))
                MessageProvider("E0019", "10").Show()
                Return False
            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' Closing is delegated to the shared menu handler, with the form's type passed in place of the
    ''' sender.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType(), e)
    End Sub

    Private Sub SBR018_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Hands the form's buttons to functionKey_ButtonClick by position and leaves several
        ' positions empty.
        functionKey_ButtonClick(e, , , Me.btnPrint, , , , Me.btnxlsIN, Me.btnxls, , Me.btnAdd, , Me.btnClose)
    End Sub

    ''' <summary>
    ''' Each menu handler passes a grid, its division, an item ID and a label to AddRow. Division
    ''' "1" with IDs 100–110 goes to spd01, "2" with 200–207 to spd02, and "3" with 300–329 to
    ''' spd03. IDs 100–102 are the ones Verifing requires in h:mm form.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Call AddRow(spd01, "1", "100", "最短試合時間")
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Call AddRow(spd01, "1", "101", "最長試合時間")
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Call AddRow(spd01, "1", "102", "最長延長時間")
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        Call AddRow(spd01, "1", "103", "最長延長回数")
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        Call AddRow(spd01, "1", "104", "最多安打試合")
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        Call AddRow(spd01, "1", "105", "最小安打試合")
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        Call AddRow(spd01, "1", "106", "最多得点試合")
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        Call AddRow(spd01, "1", "107", "最多盗塁試合")
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        Call AddRow(spd01, "1", "108", "最多犠打試合")
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        Call AddRow(spd01, "1", "109", "最多四死球試合")
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        Call AddRow(spd01, "1", "110", "最多三振試合")
    End Sub

    ''' <summary>
    ''' From here the items go to spd02, whose records Verifing checks for length only.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        Call AddRow(spd02, "2", "200", "完全試合")
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        Call AddRow(spd02, "2", "201", "無安打無得点試合")
    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        Call AddRow(spd02, "2", "202", "最多奪三振(1試合)")
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        Call AddRow(spd02, "2", "203", "最多奪三振(延長試合)")
    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        Call AddRow(spd02, "2", "204", "最多連続奪三振")
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click
        Call AddRow(spd02, "2", "205", "最少投球数(1試合)")
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        Call AddRow(spd02, "2", "206", "最多投球数(1試合)")
    End Sub

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        Call AddRow(spd02, "2", "207", "最多投球数(延長試合)")
    End Sub

    ''' <summary>
    ''' Items 300 and 301 are the two spd03 items that Verifing parses as decimals.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        Call AddRow(spd03, "3", "300", "最高打率(チーム・1試合)")
    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        Call AddRow(spd03, "3", "301", "最高打率(個人・大会)")
    End Sub

    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        Call AddRow(spd03, "3", "302", "最多打点数(個人・1試合)")
    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        Call AddRow(spd03, "3", "303", "最多打点数(チーム・1試合)")
    End Sub

    Private Sub ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click
        Call AddRow(spd03, "3", "304", "最多打点数(1イニング)")
    End Sub

    Private Sub ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click
        Call AddRow(spd03, "3", "305", "最多得点(個人・1試合)")
    End Sub

    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click
        Call AddRow(spd03, "3", "306", "最多得点(チーム・1試合)")
    End Sub

    Private Sub ToolStripMenuItem27_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem27.Click
        Call AddRow(spd03, "3", "307", "最多得点(1イニング)")
    End Sub

    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click
        Call AddRow(spd03, "3", "308", "最多本塁打(個人・1試合)")
    End Sub

    Private Sub ToolStripMenuItem29_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        Call AddRow(spd03, "3", "309", "最多本塁打(チーム・1試合)")
    End Sub

    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click
        Call AddRow(spd03, "3", "310", "最多本塁打(1イニング)")
    End Sub
    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click
        Call AddRow(spd03, "3", "311", "最多本塁打(本塁打･大会)")
    End Sub
    Private Sub ToolStripMenuItem32_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click
        Call AddRow(spd03, "3", "312", "最多本塁打(チーム･大会)")
    End Sub
    Private Sub ToolStripMenuItem33_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click
        Call AddRow(spd03, "3", "313", "最多本塁打(個人･大会)")
    End Sub
    Private Sub ToolStripMenuItem34_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem34.Click
        Call AddRow(spd03, "3", "314", "満塁本塁打")
    End Sub
    Private Sub ToolStripMenuItem35_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click
        Call AddRow(spd03, "3", "315", "最多三塁打(個人・1試合)")
    End Sub
    Private Sub ToolStripMenuItem36_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem36.Click
        Call AddRow(spd03, "3", "316", "最多三塁打(チーム・1試合)")
    End Sub
    Private Sub ToolStripMenuItem37_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem37.Click
        Call AddRow(spd03, "3", "317", "最多三塁打(1イニング)")
    End Sub
    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        Call AddRow(spd03, "3", "318", "最多二塁打(個人・1試合)")
    End Sub
    Private Sub ToolStripMenuItem39_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem39.Click
        Call AddRow(spd03, "3", "319", "最多二塁打(チーム・1試合)")
    End Sub
    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click
        Call AddRow(spd03, "3", "320", "最多二塁打(1イニング)")
    End Sub
    Private Sub ToolStripMenuItem41_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem41.Click
        Call AddRow(spd03, "3", "321", "最多安打数(個人・1試合)")
    End Sub
    Private Sub ToolStripMenuItem42_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem42.Click
        Call AddRow(spd03, "3", "322", "最多安打数(チーム・1試合)")
    End Sub
    Private Sub ToolStripMenuItem43_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem43.Click
        Call AddRow(spd03, "3", "323", "最多安打数(1イニング)")
    End Sub
    Private Sub ToolStripMenuItem44_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem44.Click
        Call AddRow(spd03, "3", "324", "連続安打数(個人)")
    End Sub
    Private Sub ToolStripMenuItem45_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem45.Click
        Call AddRow(spd03, "3", "325", "連続安打数(チーム)")
    End Sub
    Private Sub ToolStripMenuItem46_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem46.Click
        Call AddRow(spd03, "3", "326", "サイクルヒット")
    End Sub
    Private Sub ToolStripMenuItem47_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem47.Click
        Call AddRow(spd03, "3", "327", "最多盗塁数(個人・1試合)")
    End Sub
    Private Sub ToolStripMenuItem48_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem48.Click
        Call AddRow(spd03, "3", "328", "最多盗塁数(チーム・1試合)")
    End Sub
    Private Sub ToolStripMenuItem49_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem49.Click
        Call AddRow(spd03, "3", "329", "最多盗塁数(1イニング)")
    End Sub

    ''' <summary>
    ''' Appends a new record to the given grid, keeps the grid sorted, and leaves the record cell of
    ''' the new row selected for input. Redraw is suspended while the grid's content is replaced.
    ''' </summary>
    Private Sub AddRow(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread, ByVal kbn As String, ByVal itemId As String, ByVal item As String)
        spd.AutoRedraw = False
        Dim dt As DataTable = New DataTable
        ' The DataTable created on the previous line is discarded and replaced by the export of
        ' the grid's current rows.
        dt = spd.MappingProvider("NewRecord").ExportDataTable()

        With dt.Rows
            ' The three arguments are followed by eight empty strings, eleven values in all,
            ' filled into columns in order. The exported table must therefore begin with division,
            ' item ID and item name. The new row's game number is empty, so its sort key becomes
            ' 0.
            .Add(kbn, itemId, item, "", "", "", "", "", "", "", "")
        End With

        ' This builds a numeric sort key from the game number. Empty text, or text that is not a
        ' whole number, becomes 0; other text is converted to Integer. A numeric
        ' key orders 10 before 9, which a text sort would not.
        dt.Columns.Add("試合番号_NUM", GetType(System.Int32))
        For Each row As DataRow In dt.Rows
            Dim num As Integer = 0
            Integer.TryParse(row("試合番号").ToString, num)
            row("試合番号_NUM") = num
        Next

        ' Sorts by item ID, then by game number from highest to lowest. A new row with key 0 sorts
        ' after existing rows of the same item that have positive game numbers. For example, item
        ' 101 with games 12 and 9 sorts as 12, 9, then the new row.
        Dim view As DataView = dt.DefaultView
        view.Sort = "項目ID, 試合番号_NUM DESC"

        ' ToTable copies the rows in sorted order, helper column included, and Import replaces the
        ' grid's contents with them.
        spd.MappingProvider("NewRecord").Import(view.ToTable)

        Dim R As Integer = 0
        ' Searches upward from the bottom for the item label in column 1. This finds the last row
        ' with that label, which is where the new row sorted. If nothing matches, R stays 0 and
        ' the first row is selected.
        For i As Integer = spd.Rows.Count - 2 To 0 Step -1
            If spd.Cells(i + 1, 1).Value.ToString = item Then
                R = i + 1
                Exit For
            End If
        Next

        ' Column 2 is the record column that Verifing parses and marks on error.
        spd.Select(R, 2)
        spd.Focus()

        spd.AutoRedraw = True
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' The service is disposed as soon as the report call returns, and the cursor is restored
        ' after that.
        Using service As New SBR016Service
            service.PrintReport_New(False)
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnxls_Click(sender As System.Object, e As System.EventArgs) Handles btnxls.Click
        Me.Cursor = Cursors.WaitCursor
        Using service As New SBR016Service
            ' Same call as the print button except that it passes True.
            service.PrintReport_New(True)
        End Using
        Me.Cursor = Cursors.Default
    End Sub

End Class
