' Exports the rows of a caller-supplied table to an Excel file, or reads an Excel file back into a
' database table, depending on the Mode the caller sets before showing the form. OnLoad sets up
' the controls for that mode, and cmd01 stores the chosen file or folder in lbl01, which both
' action buttons read. cmd02 filters Exportdt by the current 区分 and writes it out. cmd03 reads the
' workbook into a DataTable, checks its columns against Importdt and then each row, and writes the
' rows through the shared Transaction, committing only after every step succeeds. Result tells the
' caller how the dialog ended.
Imports NC.Fx.Data
Imports NC.Fx.Utilities.Message
Imports NCCommonLib

Public Class Excel_Import_Export_nkaisen
    Inherits AbsInputForm

    ''' <summary>
    ''' Shared by cmd03: it is begun only after every row check passes, rolled back on the failure
    ''' paths and committed after the write.
    ''' </summary>
    Private Transaction As New FxTransaction()

    '呼び出し元から設定
    Public Property Mode As String
    Public Property TableNM As String
    ''' <summary>
    ''' Gives the expected column count and column names, by position, for an imported sheet.
    ''' </summary>
    Public Property Importdt As DataTable
    Public Property Exportdt As DataTable
    ''' <summary>
    ''' Stays False until an action ends. Declining a confirmation also counts as True.
    ''' </summary>
    Public Property Result As Boolean

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        'ヘルプ機能用
        Me._helpPos = AppSettings.Instance.HelpPOS_Excel_Import_Export_nkaisen

        Me.Text = txtTeamNM.Text & " EXCEL出力・読込"
        lbl02.Visible = False
        lbl02.Text = "処理中です。しばらくお待ちください。"
        Select Case Mode
            Case "0" 'Import
                cmd02.Enabled = False
                cmd03.Enabled = True
                cmd01.Text = "読込ファイル名参照"
                lbl03.Visible = False
                txt01.Visible = False
                lbl04.Visible = True
            Case "1" 'Export
                cmd02.Enabled = True
                cmd03.Enabled = False
                cmd01.Text = "出力先フォルダ参照"
                lbl03.Visible = True
                lbl03.Text = "出力ファイル名"
                txt01.Visible = True
                lbl04.Visible = False
                ' txtnkaisen "0" or "1" picks the default file name; any other value leaves txt01
                ' unchanged.
                Select Case txtnkaisen.Text
                    Case "0"
                        txt01.Text = "Ｔｎ回戦.xlsx"
                    Case "1"
                        txt01.Text = "Ｔｎ試合.xlsx"
                End Select

        End Select
        'インポート結果
        Result = False
    End Sub

    ''' <summary>
    ''' lbl01 holds the folder for export and the file for import. An empty choice clears it, so the
    ''' action buttons stop with their empty-path message.
    ''' </summary>
    Private Sub cmd01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd01.Click

        Select Case Mode
            Case "0" 'Import
                '読み込み時にファイルパスを得る
                With ofd01
                    .Filter = "Microsoft Excelﾌｧｲﾙ(*.xls,*.xlsx)|*.XLS;*.xls;*.XLSX;*.xlsx"
                    .Title = "読込対象のExcelﾌｧｲﾙを選択してください。"
                    .RestoreDirectory = True
                    .ShowDialog()
                    If .FileName <> "" Then
                        lbl01.Text = .FileName
                    Else
                        '空ならラベルの値を消す
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With

            Case "1" 'Export
                '出力先フォルダ名を得る
                With fbd01
                    .ShowNewFolderButton = True
                    .ShowDialog()
                    If .SelectedPath <> "" Then
                        lbl01.Text = .SelectedPath
                    Else
                        '空ならラベルの値を消す
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With


        End Select

    End Sub

    '出力実行
    Private Sub cmd02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd02.Click
        Dim ErrorMsg As String = String.Empty 'エラー確認フィールド
        Body.ClearColor()
        ' Rejects any name containing a character from Path.GetInvalidFileNameChars.
        If Not chkFileNM() Then
            txt01.SetError(Me.MessageProvider("E9047", "\/:*?<>｜"""))
            Me.MessageProvider("E9047", "\/:*?<>｜""").Show()
            txt01.Focus()
            Exit Sub
        Else
            txt01.ClearError()
        End If
        ' The question is asked only when the name does not end in ".xlsx". For example, "a.xls"
        ' gives "a.xls" as its last five characters and is asked about. Cancel stops the export;
        ' OK keeps the name.
        If NCCommon.Right(txt01.Text, 5) <> ".xlsx" _
            AndAlso Me.MessageProvider("Q2003").Show() = Windows.Forms.DialogResult.Cancel Then
            Me.MessageProvider("I1008").Show()
            Exit Sub
        End If

        Dim destDir As String = lbl01.Text
        ' Joins with exactly one separator. "C:\out" gives "C:\out\Ｔｎ回戦.xlsx", and "C:\" gives
        ' "C:\Ｔｎ回戦.xlsx".
        If NCCommon.Right(destDir, 1) = "\" Then
            destDir = destDir & txt01.Text
        Else
            destDir = destDir & "\" & txt01.Text
        End If

        If lbl01.Text = String.Empty Then
            Me.MessageProvider("E9034").Show()
            Exit Sub
        End If

        If Me.MessageProvider("Q2001").Show() = Windows.Forms.DialogResult.OK Then
            Try
                ' DoEvents lets the busy label paint before the long export blocks the UI thread.
                lbl02.Visible = True
                Windows.Forms.Application.DoEvents()
                '取り出した開催に該当するデータ取得
                Dim dv As DataView = Exportdt.DefaultView()
                ' For txtnkaisen "1" the filter is "区分 = 1". A non-numeric value makes
                ' Integer.Parse throw, which the Catch reports. Exportdt is replaced by the
                ' filtered copy.
                dv.RowFilter = "区分" & " = " & Integer.Parse(txtnkaisen.Text)
                Exportdt = dv.ToTable()

                ' Any text left in ErrorMsg is added to the message if this throws.
                ExcelExport(Exportdt, destDir, TableNM, ErrorMsg)
            Catch ex As Exception
                lbl02.Visible = False
                Windows.Forms.Application.DoEvents()
                Result = False
                Me.MessageProvider("E9201", ex.Message & " " & ErrorMsg).Show()
                Exit Sub
            End Try
        Else
            lbl02.Visible = False
            Windows.Forms.Application.DoEvents()
            '出力せず終了した場合も正常とする
            Result = True
            Me.MessageProvider("I0103", TableNM & "の出力").Show()
            Exit Sub
        End If

        lbl02.Visible = False
        Windows.Forms.Application.DoEvents()
        Result = True
        Me.MessageProvider("I1003").Show()

        ' The form closes only after a successful export.
        Me.Close()

    End Sub

    '読込実行
    Private Sub cmd03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd03.Click
        Dim ErrorMsg As String = String.Empty 'エラー確認フィールド
        Dim ImportdtTemp As New DataTable()

        Dim srcFilePathNM As String
        Dim dtTemp As New DataTable()

        srcFilePathNM = lbl01.Text
        If lbl01.Text = String.Empty Then
            Me.MessageProvider("E9035").Show()
            Exit Sub
        End If

        ' Every exit after this point either commits or rolls back, except the two length checks
        ' below, which only show messages.
        If Me.MessageProvider("Q2002").Show() = Windows.Forms.DialogResult.OK Then
            Windows.Forms.Application.DoEvents()
            Try
                lbl02.Visible = True
                Windows.Forms.Application.DoEvents()
                ' Opens the file in an Excel instance with screen updating off while ExcelImportEX
                ' reads the same path into dtTemp. The instance is then quit and both COM
                ' references are released so Excel does not stay running.
                Dim objXls As New Excel.Application
                Dim objWb As Excel.Workbook = objXls.Workbooks.Open(srcFilePathNM)
                objXls.ScreenUpdating = False
                ExcelImportEX(srcFilePathNM, TableNM, dtTemp, ErrorMsg)

                objXls.Visible = False
                objXls.ScreenUpdating = True
                objXls.Quit()
                If System.Runtime.InteropServices.Marshal.IsComObject(objWb) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(objWb)
                If System.Runtime.InteropServices.Marshal.IsComObject(objXls) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(objXls)

                ' A non-empty ErrorMsg from the reader counts as failure even when nothing was
                ' thrown.
                If Not String.IsNullOrEmpty(ErrorMsg) Then
                    lbl02.Visible = False
                    Me.MessageProvider("E9037", ErrorMsg).Show()
                    Result = False
                    Exit Sub
                End If
                ImportdtTemp = dtTemp.Copy()

                '列数が不正or列名相違の場合はエラーとして処理
                If Not chkImportdt(ImportdtTemp) Then
                    Me.MessageProvider("E9036").Show()
                    lbl02.Visible = False
                    Windows.Forms.Application.DoEvents()
                    Result = False
                    Transaction.Rollback()
                    Result = False
                    Exit Sub
                End If

                Dim i As Integer
                Dim j As Integer
                ' Checks every row before anything is written, so the first bad row stops the
                ' import with the table unchanged.
                For i = 0 To ImportdtTemp.Rows.Count - 1
                    ' This is a string comparison, so "01" in the sheet does not match a
                    ' txtnkaisen of "1".
                    If ImportdtTemp.Rows(i)("区分").ToString <> txtnkaisen.Text Then
                        lbl02.Visible = False
                        Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Me.MessageProvider("E0112").Show()
                        Exit Sub
                    End If
                    If Not NCCommon.IsNumeric(ImportdtTemp.Rows(i)("表示順").ToString) Then
                        lbl02.Visible = False
                        Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Me.MessageProvider("E9101", "表示順に数値以外の文字が入力されているデータは読込めません。").Show()
                        Exit Sub
                    End If
                    If Not NCCommon.IsNumeric(ImportdtTemp.Rows(i)("区分").ToString) Then
                        lbl02.Visible = False
                        Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Me.MessageProvider("E9101", "区分に数値以外の文字が入力されているデータは読込めません。").Show()
                        Exit Sub
                    End If
                    If ImportdtTemp.Rows(i)("区分").ToString = "0" Or ImportdtTemp.Rows(i)("区分").ToString = "1" Then
                    Else
                        lbl02.Visible = False
                        Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Me.MessageProvider("E9101", "区分に0,1以外の値が入力されているデータは読込めません。").Show()
                        Exit Sub
                    End If
                    ' Length counts characters, so full-width and half-width characters each count
                    ' as one.
                    If ImportdtTemp.Rows(i)("ｎ回戦").ToString.Length > 10 Then       '全角半角10文字まで
                        lbl02.Visible = False
                        Me.MessageProvider("E9101", "ｎ回戦に１０桁以上の文字が入力されているデータは読込めません").Show()
                        Me.MessageProvider("E9036").Show()
                        Result = False
                        Exit Sub
                    End If
                    ' Shift_JIS uses two bytes for a full-width character and one for ASCII, so 10
                    ' full-width or 20 half-width characters fit.
                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(ImportdtTemp.Rows(i)("英語表記").ToString) > 20 Then      '全角半角20文字まで
                        lbl02.Visible = False
                        Me.MessageProvider("E9101", "英語表記に２０桁以上の文字が入力されているデータは読込めません").Show()
                        Me.MessageProvider("E9036").Show()
                        Result = False
                        Exit Sub
                    End If
                Next

                ' The transaction starts only once validation has passed, just before the write.
                If Transaction IsNot Nothing Then
                    Transaction.BeginTransaction()
                End If

                Using dac As New Excel_Import_ExportService
                    For j = 0 To ImportdtTemp.Rows.Count - 1
                        If ImportdtTemp.Rows(j)("ｎ回戦").ToString.Length <> 0 Then
                            ' Removes line breaks typed inside a cell, so "1回戦" followed by a line
                            ' break becomes "1回戦".
                            ImportdtTemp.Rows(j)("ｎ回戦") = ImportdtTemp.Rows(j)("ｎ回戦").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
                        End If
                    Next
                    ' Writes all checked rows to TableNM inside Transaction; nothing is committed
                    ' until the end of the method.
                    dac.deleteInsert_nkaisen(TableNM, ImportdtTemp, Transaction)
                End Using
            Catch ex As Exception
                lbl02.Visible = False
                Windows.Forms.Application.DoEvents()
                Result = False
                Transaction.Rollback()
                Me.MessageProvider("E9201", "Excelの読込が", ex.Message & " " & ErrorMsg).Show()
                Exit Sub
            End Try
        Else
            lbl02.Visible = False
            Windows.Forms.Application.DoEvents()
            Result = True
            Me.MessageProvider("I0103", TableNM & "の読込").Show()
            Exit Sub
        End If

        ' The commit happens only after the write returned without throwing.
        Result = True
        Transaction.Commit()

        Me.MessageProvider("I1004").Show()

        Me.Close()

    End Sub

    'インポートされたデータの妥当性を調査
    Private Function chkImportdt(ByVal exceldt As DataTable) As Boolean
        ' Columns must match Importdt in count and in name at each position. The same names in a
        ' different order fail.
        If exceldt.Columns.Count <> Importdt.Columns.Count Then
            Return False
        End If

        '列名チェック
        Dim i As Integer
        For i = 0 To exceldt.Columns.Count - 1
            If exceldt.Columns.Item(i).ColumnName <> Importdt.Columns.Item(i).ColumnName Then
                Return False
            End If
        Next

        'ｎ回戦が未入力の場合はエラー
        Dim dvnkaisen As DataView = exceldt.DefaultView
        dvnkaisen.RowFilter = "ｎ回戦 IS NULL"
        If dvnkaisen.ToTable.Rows.Count <> 0 Then
            Me.MessageProvider("E9101", "ｎ回戦が未入力のデータは読込めません").Show()
            Return False
        End If
        'フィルタ解除
        dvnkaisen.RowFilter = Nothing

        '表示順が未入力の場合はエラー
        Dim dvHyoujijun As DataView = exceldt.DefaultView
        dvHyoujijun.RowFilter = "表示順 IS NULL"
        If dvHyoujijun.ToTable.Rows.Count <> 0 Then
            Me.MessageProvider("E9101", "表示順が未入力のデータは読込めません").Show()
            Return False
        End If
        'フィルタ解除
        dvHyoujijun.RowFilter = Nothing

        '区分が未入力の場合はエラー
        Dim dvkubun As DataView = exceldt.DefaultView
        dvkubun.RowFilter = "区分 IS NULL"
        If dvkubun.ToTable.Rows.Count <> 0 Then
            Me.MessageProvider("E9101", "区分が未入力のデータは読込めません").Show()
            Return False
        End If
        'フィルタ解除
        dvkubun.RowFilter = Nothing

        ' Passing here means the shape is right and the three required columns have no null cells.
        ' Row contents are checked in cmd03.
        Return True

    End Function

    ''' <summary>
    ''' Returns True when txt01 contains no invalid file-name character; an empty name also passes.
    ''' </summary>
    Private Function chkFileNM() As Boolean
        Dim invalidPathChars As Char() = System.IO.Path.GetInvalidFileNameChars()

        If txt01.Text.IndexOfAny(invalidPathChars) < 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Closing goes through the shared menu handler, passing this form's type.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType(), e)
    End Sub

    Private Sub Excel_Import_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Maps function keys to cmd03, cmd02 and btnClose through functionKey_ButtonClick; the
        ' position of each argument decides its key, and Nothing leaves a slot unused.
        functionKey_ButtonClick(e, Nothing, Nothing, cmd03, cmd02, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnClose)
    End Sub
End Class
