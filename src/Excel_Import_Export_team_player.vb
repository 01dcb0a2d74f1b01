' Exports a table to an .xlsx workbook, or imports a workbook of team and player rows into the
' database, depending on Mode ("0" imports, "1" exports). OnLoad sets up the controls for the
' mode. cmd01 puts the chosen file or folder into lbl01, which both action buttons read. cmd02
' joins lbl01 and txt01 into a path and hands Exportdt to NCCommon.ExcelExport. cmd03 reads the
' sheet with NCCommon.ExcelImportEX, then checks it and writes team rows and then player rows
' through Excel_Import_ExportService, all inside one FxTransaction that is committed only at the
' very end. The caller reads Result after the form closes.
Imports System.IO

Partial Public Class Excel_Import_Export_team_player
    Inherits NCCommonLib.AbsInputForm
#Region "Fild"
    ''' <summary>
    ''' トランザクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Transaction As New NC.Fx.Data.FxTransaction
    ''' <summary>
    ''' Holds "0" for import or "1" for export. Any other value leaves the designer defaults in
    ''' OnLoad and makes cmd01 do nothing.
    ''' </summary>
    Private _mode As String
    ''' <summary>
    ''' Used as the sheet name for ExcelExport and ExcelImportEX, as the suffix of the default file
    ''' name, as the table argument to the service writes, and in messages.
    ''' </summary>
    Private _TableNM As String
    ''' <summary>
    ''' Only its column names and their order are used, by chkImportdt, as the layout a sheet must
    ''' match. It must be set before an import, or chkImportdt throws and the outer Catch rolls
    ''' back.
    ''' </summary>
    Private _Importdt As DataTable
    ''' <summary>
    ''' Replaced during export by a copy of its default view, so any sort or filter set on that view
    ''' is applied to what gets written.
    ''' </summary>
    Private _Exportdt As DataTable
    ''' <summary>
    ''' Set to True after a successful export or import, and also when the user declines the
    ''' confirmation prompt. Set to False on errors.
    ''' </summary>
    Private _Result As Boolean
#End Region
#Region "プロパティー"
    Public Property Mode() As String
        Get
            Return _mode
        End Get
        Set(ByVal value As String)
            _mode = value
        End Set
    End Property
    Public Property TableNM() As String
        Get
            Return _TableNM
        End Get
        Set(ByVal value As String)
            _TableNM = value
        End Set
    End Property
    Public Property Importdt() As DataTable
        Get
            Return _Importdt
        End Get
        Set(ByVal value As DataTable)
            _Importdt = value
        End Set
    End Property
    Public Property Exportdt() As DataTable
        Get
            Return _Exportdt
        End Get
        Set(ByVal value As DataTable)
            _Exportdt = value
        End Set
    End Property
    Public Property Result() As Boolean
        Get
            Return _Result
        End Get
        Set(ByVal value As Boolean)
            _Result = value
        End Set
    End Property
#End Region
#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region "フォームLoadイベント"
    ''' <summary>
    ''' フォームLoadイベント
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        '継承元のLoadイベントを動作させます。
        MyBase.OnLoad(e)
        ' Takes the inherited help position from the application settings.
        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_Team
        '親フォームのタイトルを設定します。
        Me.Text = txtTeamNM.Text & " EXCEL出力・読込"

        ' The progress label stays hidden until a button actually starts work.
        Me.lbl02.Visible = False
        Me.lbl02.Text = "処理中です。しばらくお待ちください。"
        ' Enables only the button for the current mode: cmd03 when importing, cmd02 when
        ' exporting. The output file name box is shown only for export.
        Select Case Mode
            Case "0"
                Me.cmd02.Enabled = False
                Me.cmd03.Enabled = True
                Me.cmd01.Text = "読込ファイル名参照"
                Me.lbl03.Visible = False
                Me.txt01.Visible = False
                Me.lbl04.Visible = True
            Case "1"
                Me.cmd02.Enabled = True
                Me.cmd03.Enabled = False
                Me.cmd01.Text = "出力先フォルダ参照"
                Me.lbl03.Visible = True
                Me.lbl03.Text = "出力ファイル名"
                Me.txt01.Visible = True
                Me.lbl04.Visible = False
                ' The default file name is the team name with half-width and full-width spaces
                ' removed, then TableNM, then ".xlsx". For example, "東京 ベアーズ" with TableNM "選手"
                ' gives "東京ベアーズ選手.xlsx".
                Me.txt01.Text = Trim(Me.txtTeamNM.Text).Replace(" ", "").Replace("　", "") + TableNM + ".xlsx"
        End Select
        ' Reset here so that closing the form without doing anything reports False.
        Result = False
    End Sub
#End Region

#Region "参照ボタンクリックイベント"
    ''' <summary>
    ''' 参照ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click
        ' The dialog result itself is not read. An empty FileName or SelectedPath counts as no
        ' selection, and in that case lbl01 is cleared.
        Select Case Mode
            Case "0"
                'ダイアログボックスを表示する
                With Me.ofd01
                    ' Both upper-case and lower-case extension patterns are listed in the filter.
                    .Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.XLSX;*.xlsx"
                    .Title = "読込対象のExcelﾌｧｲﾙを選択してください。"
                    .RestoreDirectory = True
                    .ShowDialog()
                    'OKボタンがクリックされたとき
                    If .FileName <> "" Then
                        'ファイル名を表示する
                        Me.lbl01.Text = .FileName
                    Else
                        ' An empty lbl01 makes cmd03 stop with E9035 before it opens anything.
                        Me.lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With
            Case "1"
                With Me.fbd01
                    .ShowNewFolderButton = True
                    'ダイアログを表示する
                    .ShowDialog()
                    'OKボタンがクリックされたとき、選択されたディレクトリを表示する
                    If .SelectedPath <> "" Then
                        Me.lbl01.Text = .SelectedPath
                    Else
                        ' An empty lbl01 makes cmd02 stop with E9034 before it writes anything.
                        Me.lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With
        End Select
    End Sub
#End Region

#Region "EXCEL出力ボタンクリックイベント"
    ''' <summary>
    ''' EXCEL出力ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub cmd02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd02.Click
        ' Passed to ExcelExport, which may fill it. Whatever it holds is appended to the error
        ' message if the export throws.
        Dim Msgstr As String = String.Empty
        Me.Body.ClearColor()
        ' chkFileNM rejects any name containing a character that the platform forbids in file
        ' names. On failure the error is shown on txt01 and focus returns to it.
        If chkFileNM() Then
            Me.txt01.ClearError()
        Else
            Me.txt01.SetError(Me.MessageProvider("E9047", "\/:*?<>｜"""))
            Me.MessageProvider("E9047", "\/:*?<>｜""").Show()
            Me.txt01.Focus()
            Exit Sub
        End If
        ' Compares the last five characters returned by NCCommon.Right with ".xlsx". A name
        ' without that ending goes ahead only if Q2003 is confirmed; Cancel shows I1008 and stops.
        If NCCommonLib.NCCommon.Right(Me.txt01.Text, 5) <> ".xlsx" Then
            If Me.MessageProvider("Q2003").Show() = Windows.Forms.DialogResult.Cancel Then
                Me.MessageProvider("I1008").Show()
                Exit Sub
            End If
        End If

        ' Joins folder and name with one backslash. "C:\out" plus "a.xlsx" gives "C:\out\a.xlsx",
        ' while "C:\" plus "a.xlsx" gives "C:\a.xlsx".
        Dim strfile As String = Me.lbl01.Text
        If NCCommonLib.NCCommon.Right(strfile, 1) = "\" Then
            strfile = strfile & Me.txt01.Text
        Else
            strfile = strfile & "\" & Me.txt01.Text
        End If
        ' The join above has already run, but an empty folder still stops the method here, before
        ' any file is written.
        If Me.lbl01.Text = String.Empty Then
            Me.MessageProvider("E9034").Show()
            Exit Sub
        End If

        If Me.MessageProvider("Q2001").Show() = Windows.Forms.DialogResult.OK Then
            Try
                ' DoEvents lets the progress label repaint before the export blocks the UI thread.
                Me.lbl02.Visible = True
                Application.DoEvents()
                ' ToTable copies the rows in the view's current order and filter. Exportdt then
                ' points at that copy.
                Dim view As DataView = Exportdt.DefaultView
                Exportdt = view.ToTable()
                NCCommonLib.NCCommon.ExcelExport(Exportdt, strfile, TableNM, Msgstr)
            Catch ex As Exception
                ' On failure the form stays open with Result False, so the user can change the
                ' path and try again.
                Me.lbl02.Visible = False
                Application.DoEvents()
                Result = False
                Me.MessageProvider("E9201", ex.Message & " " & Msgstr).Show()
                Exit Sub
            End Try
        Else
            ' Declining Q2001 shows I0103, sets Result to True and returns without closing the
            ' form.
            Me.lbl02.Visible = False
            Application.DoEvents()
            Result = True
            Me.MessageProvider("I0103", TableNM & "の出力").Show()

            Exit Sub
        End If
        ' Success path: hide the progress label, report True, show I1003 and close the form.
        Me.lbl02.Visible = False
        Application.DoEvents()
        Result = True
        Me.MessageProvider("I1003").Show()
        Me.Close()
    End Sub
#End Region

#Region "EXCEL読込ボタンクリックイベント"
    Private Sub cmd03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd03.Click
        ' ExcelImportEX fills ColumnsName. A non-empty value stops the import and is shown in
        ' E9037.
        Dim ColumnsName As String = String.Empty
        Dim importdt As New DataTable
        ' Receives the sheet as read and is never edited. It is copied twice, once for the team
        ' pass and once for the player pass.
        Dim dtUnt As New DataTable

        If Me.lbl01.Text = String.Empty Then
            Me.MessageProvider("E9035").Show()
            Exit Sub
        End If

        Dim inputFilePath As String = lbl01.Text
        ' Q2002 confirms the import. Cancel goes to the Else branch, which begins no transaction.
        If Me.MessageProvider("Q2002").Show() = Windows.Forms.DialogResult.OK Then
            Application.DoEvents()
            Try
                Me.lbl02.Visible = True
                Application.DoEvents()
                ' Opens the workbook through Excel interop separately from ExcelImportEX, which
                ' gets only the path. Both COM objects are quit and released before any validation
                ' runs.
                Dim app As New Excel.ApplicationClass
                Dim wb As Excel.Workbook = app.Workbooks.Open(inputFilePath)

                app.ScreenUpdating = False
                ' Reads the sheet named TableNM into dtUnt.
                NCCommonLib.NCCommon.ExcelImportEX(inputFilePath, TableNM, dtUnt, ColumnsName)

                app.Visible = False
                app.ScreenUpdating = True
                app.Quit()
                ' ReleaseComObject drops the runtime wrapper's references so that Excel can shut
                ' down after Quit.
                If System.Runtime.InteropServices.Marshal.IsComObject(wb) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(wb)
                If System.Runtime.InteropServices.Marshal.IsComObject(app) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(app)

                If Not String.IsNullOrEmpty(ColumnsName) Then
                    Me.lbl02.Visible = False
                    Me.MessageProvider("E9037", ColumnsName).Show()
                    Result = False
                    Exit Sub
                Else
                    '読み込み前のデータソース
                    importdt.Clear()
                    ' Validates a copy, so dtUnt keeps the raw values for the second pass.
                    importdt = dtUnt.Copy()

                    Dim view2 As DataView = importdt.DefaultView
                    ' view2, view1 and view below are all the same DefaultView object, so each new
                    ' RowFilter replaces the previous one. Any row without a team number stops the
                    ' import before the transaction begins.
                    view2.RowFilter = "チーム番号 IS NULL"
                    '件数がある場合エラー
                    If view2.ToTable.Rows.Count <> 0 Then
                        Me.lbl02.Visible = False
                        Me.MessageProvider("E9101", "チーム番号が未入力のデータは読み込めません").Show()
                        Exit Sub
                    End If
                    view2.RowFilter = Nothing

                    Dim view1 As DataView = importdt.DefaultView
                    ' Likewise, any row without a team name stops the import here.
                    view1.RowFilter = "チーム名 IS NULL"
                    '件数がある場合エラー
                    If view1.ToTable.Rows.Count <> 0 Then
                        Me.lbl02.Visible = False
                        Me.MessageProvider("E9101", "チーム名が未入力のデータは読み込めません").Show()
                        Exit Sub
                    End If
                    view1.RowFilter = Nothing

                    '値の重複をチェック
                    Dim view As DataView = importdt.DefaultView
                    view.RowFilter = "チーム番号 IS NOT  NULL"
                    ' Each row is one player, so a team number repeats once per player. Distinct
                    ' team numbers are compared with distinct number and name pairs. For example,
                    ' (1, 赤組), (1, 赤組), (1, 白組) give 1 number against 2 pairs, so the sheet is
                    ' rejected. Null numbers were already rejected above, so the filter drops
                    ' nothing here.
                    Dim dt2 As DataTable = view.ToTable("DistinctTable", True, "チーム番号")
                    '件数がある場合エラー
                    If dt2.Rows.Count <> 0 Then
                        If dt2.Rows.Count <> view.ToTable(True, "チーム番号", "チーム名").Rows.Count Then
                            Me.lbl02.Visible = False
                            Me.MessageProvider("E9101", "チーム番号が重複しているデータは読み込めません").Show()
                            Exit Sub
                        End If
                    End If
                    view.RowFilter = Nothing

                    ' The transaction is begun here, before the team rows are written, so that a
                    ' failed player check or write below also rolls back the team rows.
                    If Not Me.Transaction Is Nothing Then
                        Me.Transaction.BeginTransaction()
                    End If
                    ' Used only for the team writes. Exit Sub inside this Try still runs the
                    ' Finally block, so the service is disposed on every path.
                    Dim Template1 As New Excel_Import_ExportService()
                    Try
                        For i As Integer = 0 To importdt.Rows.Count - 1
                            ' Checks every row's length first: a team name of 30 characters is
                            ' accepted and 31 is rejected, and the prefecture limit is 16. A null
                            ' cell gives "" through ToString and passes.
                            If importdt.Rows(i)("チーム名").ToString.Length > 30 Then
                                Me.lbl02.Visible = False
                                Me.MessageProvider("E9101", "チーム名に３０桁以上の文字が入力されているデータは読み込めません").Show()
                                Me.MessageProvider("E9036").Show()
                                Transaction.Rollback()
                                Result = False
                                Exit Sub
                            End If
                            If importdt.Rows(i)("都道府県").ToString.Length > 16 Then
                                Me.lbl02.Visible = False
                                Me.MessageProvider("E9101", "都道府県に１６桁以上の文字が入力されているデータは読み込めません").Show()
                                Me.MessageProvider("E9036").Show()
                                Transaction.Rollback()
                                Result = False
                                Exit Sub
                            End If
                        Next

                        ' For rows with a non-empty team name, the team number must be numeric,
                        ' and CR/LF is removed from the name. The prefecture also loses all
                        ' spaces, so "東京 都" plus CRLF becomes "東京都".
                        For i As Integer = 0 To importdt.Rows.Count - 1
                            If importdt.Rows(i)("チーム名").ToString.Length Then
                                If Not NCCommonLib.NCCommon.IsNumeric(importdt.Rows(i)("チーム番号").ToString) Then
                                    Me.lbl02.Visible = False
                                    Me.MessageProvider("E9101", "チーム番号に数値以外の文字が入力されているデータは読み込めません").Show()
                                    Me.MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                                importdt.Rows(i)("チーム名") = importdt.Rows(i)("チーム名").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
                            End If
                            If importdt.Rows(i)("都道府県").ToString.Length Then
                                importdt.Rows(i)("都道府県") = importdt.Rows(i)("都道府県").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "").Replace(" ", "").Replace("　", "")
                            End If
                        Next
                        ' The copy gets an added ＩＤ column and three Remove calls, so its layout
                        ' differs from importdt before it goes to deleteInsert_team.
                        Dim UpdateDt As DataTable = importdt.Copy
                        UpdateDt.Columns.Add("ＩＤ")
                        UpdateDt.Columns.Remove("")
                        UpdateDt.Columns.Remove("")
                        UpdateDt.Columns.Remove("")
                        ' Receives the shared transaction, so the team writes succeed or roll back
                        ' together with the player writes below.
                        Template1.deleteInsert_team(TableNM, UpdateDt, Transaction)
                        'h_tean の登録
                        Dim dt_team As New DataTable
                        ' The grouped team rows are passed to Distinct_Insert_Team only when the
                        ' result is neither Nothing nor empty.
                        dt_team = Template1.Get_Team_Groupby_TeamNo(Transaction)
                        If dt_team IsNot Nothing AndAlso dt_team.Rows.Count <> 0 Then
                            Template1.Distinct_Insert_Team(dt_team, Transaction)
                        End If
                    Finally
                        If Template1 IsNot Nothing Then
                            Template1.Dispose()
                        End If
                    End Try
                    '読み込み前のデータソース
                    importdt.Clear()
                    ' Starts from a fresh copy of the sheet, dropping the team-pass edits, so the
                    ' player checks see the raw cell values.
                    importdt = dtUnt.Copy()
                    ''インポートテーブル⇔エクセル列数チェック
                    If Not chkImportdt(importdt) Then
                        Me.MessageProvider("E9036").Show()
                        Me.lbl02.Visible = False
                        Application.DoEvents()
                        Result = False
                        Transaction.Rollback()

                        Result = False
                        Exit Sub
                    End If
                    For i As Integer = 0 To importdt.Rows.Count - 1
                        ' Compares text, so every row must match txtTeamNo exactly. For example,
                        ' "01" in the sheet does not match "1" in the box.
                        If Not importdt.Rows(i)("チーム番号").ToString = Me.txtTeamNo.Text Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E0107").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next
                    '形式チェック（チーム番号・背番号が数値のみであることを確認）
                    For i As Integer = 0 To importdt.Rows.Count - 1
                        ' Team numbers and back numbers must both be numeric according to
                        ' NCCommon.IsNumeric. Each failure rolls back and stops.
                        If Not NCCommonLib.NCCommon.IsNumeric(importdt.Rows(i)("チーム番号").ToString) Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "チーム番号に数値以外の文字が入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next

                    For i As Integer = 0 To importdt.Rows.Count - 1
                        If Not NCCommonLib.NCCommon.IsNumeric(importdt.Rows(i)("背番号").ToString) Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "背番号に数値以外の文字が入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next
                    For i As Integer = 0 To importdt.Rows.Count - 1
                        ' A back number of up to 3 characters passes: "999" is accepted and "1000"
                        ' is rejected.
                        If importdt.Rows(i)("背番号").ToString.Length > 3 Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "背番号に３桁以上入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next
                    For i As Integer = 0 To importdt.Rows.Count - 1
                        ' Player names and kana are limited to 20 characters each. An empty cell
                        ' gives "" and passes.
                        If importdt.Rows(i)("選手名").ToString.Length > 20 Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "選手名に２０桁以上の文字が入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next

                    For i As Integer = 0 To importdt.Rows.Count - 1
                        If importdt.Rows(i)("仮名").ToString.Length > 20 Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "仮名に２０桁以上の文字が入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next

                    For i = 0 To importdt.Rows.Count - 1
                        ' Trimmed in the table before the check, so " 123 " is stored as "123" and
                        ' counts as 3 characters. Nine characters pass and ten are rejected.
                        importdt.Rows(i)("通算成績番号") = Trim(importdt.Rows(i)("通算成績番号").ToString)

                        If importdt.Rows(i)("通算成績番号").ToString().Length > 9 Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "通算成績番号に９桁以上の文字が入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next
                    For i = 0 To importdt.Rows.Count - 1
                        ' Allows at most one character. An empty value passes here and becomes "R"
                        ' below.
                        If importdt.Rows(i)("打方").ToString().Length > 1 Then
                            Me.lbl02.Visible = False
                            Application.DoEvents()
                            Result = False
                            Transaction.Rollback()
                            Me.MessageProvider("E9101", "打方に１桁以上の文字が入力されているデータは読込めません").Show()
                            Me.MessageProvider("E9036").Show()
                            Exit Sub
                        End If
                    Next


                    ' Used only for the player writes, and disposed in Finally on every path.
                    Dim Template2 As New Excel_Import_ExportService()
                    Try
                        For i As Integer = 0 To importdt.Rows.Count - 1
                            ' Removes CR/LF from the player name and kana. An empty kana is stored
                            ' as DBNull rather than "".
                            If importdt.Rows(i)("選手名").ToString.Length Then
                                importdt.Rows(i)("選手名") = importdt.Rows(i)("選手名").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
                            End If
                            If importdt.Rows(i)("仮名").ToString.Length Then
                                importdt.Rows(i)("仮名") = importdt.Rows(i)("仮名").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
                            Else
                                importdt.Rows(i)("仮名") = DBNull.Value
                            End If
                            ' Upper-cases and narrows the value, so "l" or full-width "ｌ" become
                            ' "L". Anything other than L, R or S, including an empty cell, becomes
                            ' "R"; for example, "x" becomes "X" and then "R".
                            If importdt.Rows(i)("打方").ToString.Length Then
                                importdt.Rows(i)("打方") = StrConv(UCase(importdt.Rows(i)("打方").ToString), VbStrConv.Narrow)
                                Select Case importdt.Rows(i)("打方").ToString
                                    Case "L"
                                    Case "R"
                                    Case "S"
                                    Case Else
                                        importdt.Rows(i)("打方") = "R"
                                End Select
                            Else
                                importdt.Rows(i)("打方") = "R"
                            End If
                        Next

                        ' Reshaped the same way as the team copy before it goes to
                        ' deleteInsert_player.
                        Dim Importdt2 As DataTable = importdt.Copy
                        Importdt2.Columns.Add("ＩＤ")
                        Importdt2.Columns.Remove("")
                        Importdt2.Columns.Remove("")
                        Importdt2.Columns.Remove("")
                        Template2.deleteInsert_player(TableNM, Importdt2, Transaction)
                        Dim dt_player As New DataTable
                        ' Integer.Parse throws on non-numeric txtTeamNo. The outer Catch then
                        ' rolls back both passes.
                        dt_player = Template2.Get_player_Groupby_TeamNo_And_BackNO(Integer.Parse(txtTeamNo.Text), Transaction)
                        If dt_player IsNot Nothing AndAlso dt_player.Rows.Count <> 0 Then
                            Template2.Distinct_Insert_player(Integer.Parse(txtTeamNo.Text), dt_player, Transaction)
                        End If
                    Finally
                        If Template2 IsNot Nothing Then
                            Template2.Dispose()
                        End If
                    End Try
                End If
            Catch ex As Exception
                ' Any exception inside the outer Try rolls back whatever was written. The message
                ' includes ColumnsName.
                Me.lbl02.Visible = False
                Application.DoEvents()
                Result = False
                Transaction.Rollback()
                Me.MessageProvider("E9201", "Excelの読込が", ex.Message & " " & ColumnsName).Show()
                Exit Sub
            End Try
        Else
            ' Declining Q2002 sets Result to True and returns, leaving the form open.
            Me.lbl02.Visible = False
            Application.DoEvents()
            Result = True
            Me.MessageProvider("I0103", TableNM & "の読込").Show()
            Exit Sub
        End If

        ' Reached only after every check and both write passes succeed. Commit makes the team and
        ' player rows permanent, and the form closes.
        Result = True
        Me.Transaction.Commit()
        Me.MessageProvider("I1004").Show()
        Me.Close()
    End Sub

#End Region
#Region "テーブル定義・エクセルファイル比較処理"
    ''' <summary>
    ''' Requires the sheet's column count and names to match Importdt in order. It then rejects null
    ''' team numbers, player names or back numbers, and duplicate back numbers. A column mismatch
    ''' returns False without a message of its own; the caller then shows E9036.
    ''' </summary>
    Private Function chkImportdt(ByVal exceldt As DataTable) As Boolean
        If exceldt.Columns.Count <> Me.Importdt.Columns.Count Then
            Return False
        End If
        For i As Integer = 0 To exceldt.Columns.Count - 1
            If Not exceldt.Columns(i).ColumnName = Me.Importdt.Columns(i).ColumnName Then
                Return False
            End If
        Next
        '件数比較処理
        Dim EcelView2 As DataView = exceldt.DefaultView
        ' All these views are exceptdt's one DefaultView, so each filter replaces the previous
        ' one.
        Dim EcelView3 As DataView = exceldt.DefaultView
        Dim EcelView4 As DataView = exceldt.DefaultView
        EcelView2.RowFilter = "チーム番号 IS NULL"
        '件数がある場合エラー
        If EcelView2.ToTable.Rows.Count <> 0 Then
            Me.MessageProvider("E9101", "チーム番号が未入力のデータは読込めません").Show()
            Return False
        End If
        EcelView2.RowFilter = Nothing
        EcelView3.RowFilter = "選手名 IS NULL"
        '件数がある場合エラー
        If EcelView3.ToTable.Rows.Count <> 0 Then
            Me.MessageProvider("E9101", "選手名が未入力のデータは読込めません").Show()
            Return False
        End If
        EcelView3.RowFilter = Nothing
        EcelView4.RowFilter = "背番号 IS NULL"
        '件数がある場合エラー
        If EcelView4.ToTable.Rows.Count <> 0 Then
            Me.MessageProvider("E9101", "背番号が未入力のデータは読込めません").Show()
            Return False
        End If
        EcelView4.RowFilter = Nothing
        '値の重複をチェック
        Dim EcelView As DataView = exceldt.DefaultView
        ' Distinct back numbers are compared with the total row count. For example, 1, 2, 2 gives
        ' 2 distinct values against 3 rows, so the sheet is rejected. An empty sheet skips the
        ' check and returns True.
        Dim dt As New DataTable
        dt = EcelView.ToTable("DistinctTable", True, "背番号")
        '件数がある場合エラー
        If dt.Rows.Count <> 0 Then
            If dt.Rows.Count <> exceldt.Rows.Count Then
                Me.MessageProvider("E9101", "背番号が重複しているデータは読込めません").Show()
                Return False
            End If
        End If

        Return True
    End Function

#End Region
#Region "ファイル名に使用出来ない文字が入っていないかチェック"
    ''' <summary>
    ''' Returns True when txt01 contains none of Path.GetInvalidFileNameChars. An empty name also
    ''' returns True.
    ''' </summary>
    Private Function chkFileNM() As Boolean
        'ファイル名で使用出来ない文字をすべて取り出す
        Dim invalidChars As Char() = Path.GetInvalidFileNameChars()
        '入力文字列に使用出来ない文字が一つでも含まれているか調べる
        If Me.txt01.Text.IndexOfAny(invalidChars) < 0 Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region


    ''' <summary>
    ''' The close button hands off to the inherited ToolStripMenuItem_Click, passing the form's Type
    ''' as the sender.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    ''' <summary>
    ''' ファンクションキー処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Excel_Import_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Passes the key event to NCCommon.functionKey_ButtonClick with cmd03, cmd02 and btnClose
        ' in their argument slots. The slots passed as Nothing have no button bound.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, cmd03, cmd02, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnClose)
    End Sub
End Class
