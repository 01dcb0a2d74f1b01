''' <summary>
''' Dialog that either writes a DataTable supplied by the caller to an .xlsx file, or reads venue
''' rows from an .xlsx file and inserts them inside a database transaction. Mode selects the action:
''' "0" imports and "1" exports. The caller sets Mode, TableNM, Importdt and Exportdt before the
''' form loads, and reads Result after the form closes. cmd01 stores the chosen path in lbl01, and
''' cmd02 or cmd03 then runs the export or the import. Imported rows must pass chkImportdt and the
''' per-column checks before the transaction begins and Excel_Import_ExportService receives them.
''' </summary>
Public Class Excel_Import_Export_KAIJO
    Inherits NCCommonLib.AbsInputForm

#Region "変数定義"
    ''' <summary>
    ''' Used only by cmd03_Click. It is begun after every validation passes and committed after the
    ''' insert succeeds, and Rollback is called on each failure path and in the catch.
    ''' </summary>
    Dim Transaction As New NC.Fx.Data.FxTransaction

#Region "内部プロパティ"
    Private _mode As String
    Public Property Mode() As String
        Get
            Return _mode
        End Get
        Set(ByVal value As String)
            _mode = value
        End Set
    End Property
    Private _TableNM As String
    Public Property TableNM() As String
        Get
            Return _TableNM
        End Get
        Set(ByVal value As String)
            _TableNM = value
        End Set
    End Property
    ''' <summary>
    ''' Template for imports: the imported sheet must have exactly the same column count and the
    ''' same column names in the same order (see chkImportdt).
    ''' </summary>
    Private _Importdt As DataTable
    Public Property Importdt() As DataTable
        Get
            Return _Importdt
        End Get
        Set(ByVal value As DataTable)
            _Importdt = value
        End Set
    End Property
    ''' <summary>
    ''' Source of the export. cmd02 replaces it with a materialized copy of its DefaultView before
    ''' writing.
    ''' </summary>
    Private _Exportdt As DataTable
    Public Property Exportdt() As DataTable
        Get
            Return _Exportdt
        End Get
        Set(ByVal value As DataTable)
            _Exportdt = value
        End Set
    End Property
    ''' <summary>
    ''' Outcome read by the caller. It is reset to False on load and set to True after a successful
    ''' export or import, and also when the user declines the confirmation prompt.
    ''' </summary>
    Private _Result As Boolean
    Public Property Result() As Boolean
        Get
            Return _Result
        End Get
        Set(ByVal value As Boolean)
            _Result = value
        End Set
    End Property
#End Region

#End Region

#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region "画面ロード時の処理"
    ''' <summary>
    ''' 画面ロード時の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBB009

        Me.Text = txtTeamNM.Text & " " & "EXCEL出力・読込"
        lbl02.Visible = False
        lbl02.Text = "処理中です。しばらくお待ちください。"

        ' Any Mode other than "0" or "1" leaves the buttons and labels as the designer set them.
        Select Case Mode
            Case "0"
                cmd02.Enabled = False
                cmd03.Enabled = True
                cmd01.Text = "読込ファイル名参照"
                lbl03.Visible = False
                txt01.Visible = False
                lbl04.Visible = True
            Case "1"
                cmd02.Enabled = True
                cmd03.Enabled = False
                cmd01.Text = "出力先フォルダ参照"
                lbl03.Visible = True
                lbl03.Text = "出力ファイル名"
                txt01.Visible = True
                lbl04.Visible = False
                ' Default name is the team name with outer spaces trimmed and every half-width and
                ' full-width space removed, followed by TableNM and ".xlsx". For example, "Team A"
                ' with TableNM "KAIJO" gives "TeamAKAIJO.xlsx".
                txt01.Text = Trim(txtTeamNM.Text).Replace(" ", "").Replace("　", "") & TableNM & ".xlsx"
        End Select

        ' Cleared here so that closing the form through btnClose, without a completed action,
        ' leaves Result as False.
        Result = False

    End Sub
#End Region

#Region "イベント"

    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click

        ' The chosen file (import) or folder (export) is kept in lbl01, which cmd02 and cmd03 read
        ' as their path. An empty choice clears lbl01, so the later empty-path checks stop the
        ' action.
        Select Case Mode
            Case "0"
                With ofd01
                    .Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.XLSX;*.xlsx"
                    .Title = "読込対象のExcelﾌｧｲﾙを選択してください。"
                    .RestoreDirectory = True
                    .ShowDialog()
                    If .FileName <> "" Then
                        lbl01.Text = .FileName
                    Else
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With
            Case "1"
                With fbd01
                    .ShowNewFolderButton = True
                    .ShowDialog()
                    If .SelectedPath <> "" Then
                        lbl01.Text = .SelectedPath
                    Else
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With
        End Select

    End Sub

    Private Sub cmd02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd02.Click

        Dim path As String
        Dim dv As DataView
        Dim msg As String = String.Empty

        Call Body.ClearColor()

        If chkFileNM() = True Then
            Call txt01.ClearError()
        Else
            ' Rejects names containing any character from Path.GetInvalidFileNameChars before any
            ' path is built.
            txt01.SetError(Me.MessageProvider("E9047", New String() {"\/:*?<>｜"""}))
            Call Me.MessageProvider("E9047", New String() {"\/:*?<>｜"""}).Show()
            Call txt01.Focus()
            Exit Sub
        End If

        ' If the trailing part returned by NCCommon.Right(…, 5) is not ".xlsx", the user must
        ' confirm. Cancel aborts, and any other answer keeps the name exactly as typed.
        If NCCommonLib.NCCommon.Right(txt01.Text, 5) <> ".xlsx" Then
            If Me.MessageProvider("Q2003").Show() = Windows.Forms.DialogResult.Cancel Then
                Call Me.MessageProvider("I1008").Show()
                Exit Sub
            End If
        End If

        path = lbl01.Text
        ' Joins folder and file name with exactly one backslash: both "C:\out\" and "C:\out"
        ' combined with "a.xlsx" give "C:\out\a.xlsx".
        If NCCommonLib.NCCommon.Right(path, 1) = "\" Then
            path = path & txt01.Text
        Else
            path = path & "\" & txt01.Text
        End If

        ' Checked after the join, but the method exits before the built path is used, so an empty
        ' folder never reaches the export.
        If lbl01.Text = String.Empty Then
            Me.MessageProvider("E9034").Show()
            Exit Sub
        End If

        If (Me.MessageProvider("Q2001").Show() = Windows.Forms.DialogResult.OK) Then

            Try
                lbl02.Visible = True
                ' DoEvents lets the processing label paint before the export blocks the UI thread.
                Application.DoEvents()

                dv = Exportdt.DefaultView
                ' ToTable copies the rows as the DefaultView currently presents them, so any
                ' RowFilter or Sort the caller set on the view shapes the exported table.
                Exportdt = dv.ToTable()
                NCCommonLib.NCCommon.ExcelExport(Exportdt, path, TableNM, msg)

            Catch ex As System.Exception
                lbl02.Visible = False
                Application.DoEvents()
                Result = False
                ' msg is appended to the error text, so any text ExcelExport placed in it before
                ' throwing is shown as well.
                Call Me.MessageProvider("E9201", New String() {ex.Message & " " & msg}).Show()
                Exit Sub
            End Try

        Else
            ' Declining the confirmation still sets Result to True and reports through I0103 with
            ' the table name.
            lbl02.Visible = False
            Application.DoEvents()
            Result = True
            Call Me.MessageProvider("I0103", New String() {TableNM & "の出力"}).Show()
            Exit Sub
        End If

        lbl02.Visible = False
        Application.DoEvents()
        Result = True
        Call Me.MessageProvider("I1003").Show()
        Me.Close()

    End Sub

    Private Sub cmd03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd03.Click
        Dim msg As String = String.Empty
        Dim exceldt As New DataTable
        Dim loaddt As New DataTable
        Dim path As String = lbl01.Text

        ' lbl01 holds the file chosen through cmd01. Without it, the import stops before Excel is
        ' started.
        If lbl01.Text = String.Empty Then
            Me.MessageProvider("E9035").Show()
            Exit Sub
        End If

        If (Me.MessageProvider("Q2002").Show() = Windows.Forms.DialogResult.OK) Then

            System.Windows.Forms.Application.DoEvents()
            Try

                lbl02.Visible = True
                Application.DoEvents()

                ' A separate Excel instance opens the workbook while ExcelImportEX reads the same
                ' path into loaddt. Excel is quit before both COM references are released.
                Dim oxls As New Excel.Application
                Dim oxlsbook As Excel.Workbook = oxls.Workbooks.Open(path)
                oxls.ScreenUpdating = False

                NCCommonLib.NCCommon.ExcelImportEX(path, TableNM, loaddt, msg)

                oxls.Visible = False
                oxls.ScreenUpdating = True
                oxls.Quit()

                If System.Runtime.InteropServices.Marshal.IsComObject(oxlsbook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(oxlsbook)
                If System.Runtime.InteropServices.Marshal.IsComObject(oxls) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(oxls)

                ' The import is treated as failed whenever ExcelImportEX leaves text in msg, and
                ' that text is shown through E9037.
                If String.IsNullOrEmpty(msg) = False Then
                    lbl02.Visible = False
                    Call Me.MessageProvider("E9037", New String() {msg}).Show()
                    Result = False
                    Exit Sub
                End If

                exceldt = loaddt.Copy()

                ' chkImportdt shows its own message for null and duplicate failures; a column
                ' mismatch gets only E9036.
                If chkImportdt(exceldt) = False Then
                    Call Me.MessageProvider("E9036").Show()
                    lbl02.Visible = False
                    Application.DoEvents()
                    Result = False
                    Transaction.Rollback()
                    Result = False
                    Exit Sub
                End If

                ' Each rule below scans every row and exits at the first offending one, so the
                ' user sees one rule's message per attempt. The rules run in order: venue number
                ' numeric, venue number length, display order numeric, display order length, then
                ' the two name byte limits.
                For i As Integer = 0 To exceldt.Rows.Count - 1
                    If NCCommonLib.NCCommon.IsNumeric(exceldt.Rows(i)("会場番号").ToString()) = False Then
                        lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Call Me.MessageProvider("E9101", New String() {"会場番号に数値以外の文字が入力されているデータは読込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                For i As Integer = 0 To exceldt.Rows.Count - 1
                    ' The length is that of the cell text: "1234" passes and "12345" is rejected.
                    If exceldt.Rows(i)("会場番号").ToString().Length > 4 Then
                        lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Call Me.MessageProvider("E9101", New String() {"会場番号に４桁以上入力されているデータは読込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                For i As Integer = 0 To exceldt.Rows.Count - 1
                    If NCCommonLib.NCCommon.IsNumeric(exceldt.Rows(i)("表示順").ToString()) = False Then
                        lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Call Me.MessageProvider("E9101", New String() {"表示順数値以外の文字が入力されているデータは読込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                For i As Integer = 0 To exceldt.Rows.Count - 1
                    If exceldt.Rows(i)("表示順").ToString().Length > 4 Then
                        lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Call Me.MessageProvider("E9101", New String() {"表示順に４桁以上入力されているデータは読込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                For i As Integer = 0 To exceldt.Rows.Count - 1
                    ' The limit counts Shift_JIS bytes, not characters. A full-width character
                    ' counts 2 and a half-width one counts 1, so 30 full-width or 60 half-width
                    ' characters pass, and a 31st full-width character fails.
                    Dim len As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(exceldt.Rows(i)("会場名英語表記").ToString())
                    If len > 60 Then
                        lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Call Me.MessageProvider("E9101", New String() {"会場名英語表記に３０桁以上の文字が入力されているデータは読込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next
                For i As Integer = 0 To exceldt.Rows.Count - 1
                    Dim len As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(exceldt.Rows(i)("会場名").ToString())
                    If len > 60 Then
                        lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        Call Me.MessageProvider("E9101", New String() {"会場名に３０桁以上の文字が入力されているデータは読込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                ' Begun only after every check passed, so only the insert below runs inside the
                ' transaction.
                If Transaction IsNot Nothing Then
                    Transaction.BeginTransaction()
                End If

                ' Distinct_Insert_KAIJO receives the validated copy and the shared transaction;
                ' the service is disposed when the Using block ends.
                Using exc As New Excel_Import_ExportService
                    exc.Distinct_Insert_KAIJO(exceldt, Transaction)
                End Using

            Catch ex As System.Exception
                lbl02.Visible = False
                Application.DoEvents()
                Result = False
                ' Any exception from the Excel read, the checks or the insert lands here. msg is
                ' added to the message so that text from ExcelImportEX is not lost.
                Transaction.Rollback()
                Call Me.MessageProvider("E9201", New String() {"Excelの読込が", ex.Message & " " & msg}).Show()
                Exit Sub
            End Try

            ' Reached only when the Try block finished without exiting early, so the insert is
            ' committed only after it completed.
            Result = True
            Transaction.Commit()
            Call Me.MessageProvider("I1004").Show()
            Me.Close()

        Else
            lbl02.Visible = False
            Application.DoEvents()
            Result = True
            Call Me.MessageProvider("I0103", New String() {TableNM & "の読込"}).Show()
            Exit Sub
        End If

    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Returns False unless exceldt matches Importdt column by column by name, has no DBNull in
    ''' 会場番号, 会場名 or 表示順, and has no repeated 会場番号. For example, Importdt (A,B) against a sheet
    ''' (B,A) fails on the first name.
    ''' </summary>
    Private Function chkImportdt(ByVal exceldt As DataTable) As Boolean

        If exceldt.Columns.Count <> Importdt.Columns.Count Then
            Return False
        Else
            For i As Integer = 0 To exceldt.Columns.Count - 1
                If exceldt.Columns(i).ColumnName <> Importdt.Columns(i).ColumnName Then
                    Return False
                End If
            Next
        End If

        Dim dtfilter As DataView = exceldt.DefaultView()
        ' IS NULL matches only DBNull cells. Each later check resets RowFilter before setting its
        ' own, so the conditions never combine.
        dtfilter.RowFilter = "会場番号 IS NULL"
        If dtfilter.ToTable().Rows.Count <> 0 Then
            Call Me.MessageProvider("E9101", New String() {"会場番号が未入力のデータは読込めません"}).Show()
            Return False
        End If

        dtfilter.RowFilter = Nothing
        dtfilter = exceldt.DefaultView()
        dtfilter.RowFilter = "会場名 IS NULL"
        If dtfilter.ToTable().Rows.Count <> 0 Then
            Call Me.MessageProvider("E9101", New String() {"会場名が未入力のデータは読込めません"}).Show()
            Return False
        End If

        dtfilter.RowFilter = Nothing
        dtfilter = exceldt.DefaultView()
        dtfilter.RowFilter = "表示順 IS NULL"
        If dtfilter.ToTable().Rows.Count <> 0 Then
            Call Me.MessageProvider("E9101", New String() {"表示順が未入力のデータは読込めません"}).Show()
            Return False
        End If

        dtfilter.RowFilter = Nothing
        dtfilter = exceldt.DefaultView()
        Dim DistinctDt As New DataTable()
        ' Distinct projection on 会場番号: rows 1, 2, 2 give 2 distinct values against 3 rows, so the
        ' data is rejected. A sheet with no rows skips the comparison and passes.
        DistinctDt = dtfilter.ToTable("DistinctTable", True, "会場番号")
        If DistinctDt.Rows.Count = 0 Then
        ElseIf DistinctDt.Rows.Count <> exceldt.Rows.Count Then
            Call Me.MessageProvider("E9101", New String() {"会場番号が重複しているデータは読込めません"}).Show()
            Return False
        End If

        Return True
    End Function

    Private Function chkFileNM() As Boolean

        ' Returns True when txt01 contains none of the characters listed by
        ' Path.GetInvalidFileNameChars; an empty name also returns True.
        Dim InvalidChars() As Char = System.IO.Path.GetInvalidFileNameChars()
        If txt01.Text.IndexOfAny(InvalidChars) >= 0 Then
            Return False
        End If

        Return True

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Passes the form's Type as the sender to the inherited ToolStripMenuItem_Click.
        ToolStripMenuItem_Click(Me.GetType(), e)
    End Sub

#End Region

    Private Sub Excel_Import_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Routes function-key presses to cmd03, cmd02 and btnClose through the shared helper;
        ' which key triggers each button depends on its argument position.
        Call NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, cmd03, cmd02, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnClose)
    End Sub

    Private Sub lbl04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl04.Click

    End Sub
End Class
