''' <summary>
''' Writes a DataTable to an .xlsx file, or reads a sheet from an .xlsx file into a database table.
''' The caller chooses the direction with Mode ("0" import, "1" export) and the target with TableNM
''' before the form is shown. OnLoad sets up the controls for the mode. cmd01 stores the chosen file
''' or folder path in lbl01, and cmd02 or cmd03 then works from that path. An import checks the
''' sheet against Importdt and rules for each table, strips line breaks, and writes through
''' Excel_Import_ExportService inside the shared Transaction, committing only if no step exits or
''' throws. Result reports the outcome, and the form closes itself after a completed export or
''' import.
''' </summary>
Public Class Excel_Import_Export
    Inherits NCCommonLib.AbsInputForm

    '変数定義
    Private Transaction As New NC.Fx.Data.FxTransaction()     'トランザクション

#Region " プロパティへの定義 "

    '//////////　引渡Mode・テーブル名　//////////////////////////////////////////////////
    Private _mode As String
    ''' <summary>
    ''' "0" selects import and "1" selects export in OnLoad, cmd01_Click and the button states; any
    ''' other value leaves the controls as the designer set them and makes cmd01 do nothing.
    ''' </summary>
    Public Property Mode() As String
        Get
            Return _mode
        End Get
        Set(ByVal value As String)
            _mode = value
        End Set
    End Property

    Private _TableNM As String
    ''' <summary>
    ''' Used as the sheet name, the default export file name, the help position key and the branch
    ''' in chkImportdt and cmd03_Click; only "審判記録員", "チーム" and "Ｔ都道府県" get extra checks, and other
    ''' names go straight to the generic deleteInsert.
    ''' </summary>
    Public Property TableNM() As String
        Get
            Return _TableNM
        End Get
        Set(ByVal value As String)
            _TableNM = value
        End Set
    End Property

    '//////////　インポート用DataTable　/////////////////////////////////////////////////
    Private _Importdt As DataTable
    ''' <summary>
    ''' Template whose column count and column names, position by position, the read sheet must
    ''' match in chkImportdt, so the caller must set it before an import.
    ''' </summary>
    Public Property Importdt() As DataTable
        Get
            Return _Importdt
        End Get
        Set(ByVal value As DataTable)
            _Importdt = value
        End Set
    End Property

    '//////////　エクスポート用DataTable　/////////////////////////////////////////////////
    Private _Exportdt As DataTable
    ''' <summary>
    ''' Handed unchanged to NCCommon.ExcelExport as the data to write.
    ''' </summary>
    Public Property Exportdt() As DataTable
        Get
            Return _Exportdt
        End Get
        Set(ByVal value As DataTable)
            _Exportdt = value
        End Set
    End Property

    '//////////　エクスポート/インポート正常終了true　//////////////////////////////////////
    Private _Result As Boolean
    ''' <summary>
    ''' This is True after a commit or a finished export, and also when the user cancels a
    ''' confirmation. It is False on any failure.
    ''' </summary>
    Public Property Result() As Boolean
        Get
            Return _Result
        End Get
        Set(ByVal value As Boolean)
            _Result = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 起動時処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' Base OnLoad runs first, so the settings below override whatever it applies to these
        ' controls.
        MyBase.OnLoad(e)

        Me.Text = "EXCEL出力・読込"

        '//////////　処理中ラベル　/////////////////////////////////////////////////////////
        lbl02.Visible = False
        lbl02.Text = "処理中です。しばらくお待ちください。"

        '//////////　各部品設定　/////////////////////////////////////////////////////////
        Select Case Mode
            ' Import mode: only the read button is usable, and the output file name box is hidden
            ' because the path comes straight from the file dialog.
            Case "0"
                'Import
                cmd02.Enabled = False
                cmd03.Enabled = True
                cmd01.Text = "読込ファイル名参照"
                lbl03.Visible = False
                txt01.Visible = False

                Dim messageSubText As String = String.Empty
                Select Case TableNM
                    Case "審判記録員"
                        messageSubText = "・区分、審判・記録員名は必須項目です。"
                        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_ShinpanKirokuin
                    Case "チーム"
                        messageSubText = "・チーム番号、チーム名は必須項目です。"
                        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_Team
                    Case "Ｔ都道府県"
                        messageSubText = "・都道府県名は必須項目です。"
                        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_Todoufuken
                End Select
                ' The instruction text names the sheet TableNM and, for the three known tables,
                ' appends that table's required columns; for any other table the second line is
                ' empty.
                lbl04.Text = "・Excelのシート名は「" & TableNM & "｣にしてください。" & vbCrLf & messageSubText
                lbl04.Visible = True
            Case "1"
                'Export
                Select Case TableNM
                    Case "審判記録員"
                        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_ShinpanKirokuin
                    Case "チーム"
                        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_Team
                    Case "Ｔ都道府県"
                        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_Todoufuken
                End Select
                ' Export mode: only the write button is usable, and the file name box is shown
                ' with a default built from the table name.
                cmd02.Enabled = True
                cmd03.Enabled = False
                cmd01.Text = "出力先フォルダ参照"
                lbl03.Visible = True
                lbl03.Text = "出力ファイル名"
                txt01.Visible = True
                lbl04.Visible = False
                ' For TableNM "チーム" the default becomes "チーム.xlsx".
                txt01.Text = TableNM & ".xlsx"

        End Select
        ' Starts as failure so that closing the form without finishing an action reports False.
        Result = False


    End Sub

    ''' <summary>
    ''' 参照ボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click

        Select Case Mode
            Case "0"
                With ofd01
                    .Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.XLSX;*.xlsx"
                    .Title = "読込対象のExcelﾌｧｲﾙを選択してください。"
                    .RestoreDirectory = True
                    ' The dialog result itself is not checked; whether a path exists is judged
                    ' from FileName alone.
                    .ShowDialog()
                    If .FileName <> "" Then
                        ' lbl01 holds the path that cmd03_Click reads; clearing it makes
                        ' cmd03_Click stop with E9035.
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
                        ' lbl01 holds the folder that cmd02_Click joins with the file name;
                        ' clearing it makes cmd02_Click stop with E9034.
                        lbl01.Text = .SelectedPath
                    Else
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With
        End Select

    End Sub

    ''' <summary>
    ''' Excel出力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmd02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd02.Click

        Dim messageSubText As String = String.Empty

        '入力チェック
        Body.ClearColor()

        '//////////　ファイル名チェック　//////////////////////////////////////////////
        '\ / : * ? " < > |
        If chkFileNM() Then
            Call txt01.ClearError()
        Else
            ' The same message is both attached to the text box and shown as a dialog, then focus
            ' returns so the name can be corrected.
            txt01.SetError(MessageProvider("E9047", {"\/:*?<>｜"""}))
            MessageProvider("E9047", {"\/:*?<>｜"""}).Show()
            txt01.Focus()
            Exit Sub
        End If

        '//////////　拡張子のチェック　////////////////////////////////////////////////
        If NCCommonLib.NCCommon.Right(txt01.Text, 5) <> ".xlsx" Then
            If MessageProvider("Q2003").Show() = Windows.Forms.DialogResult.Cancel Then
                MessageProvider("I1008").Show()
                Exit Sub
            End If
        End If

        Dim fileNM As String = lbl01.Text
        ' A separator is added only when the folder lacks a trailing one: "C:\" gives
        ' "C:\チーム.xlsx" and "C:\out" gives "C:\out\チーム.xlsx".
        If NCCommonLib.NCCommon.Right(fileNM, 1) = "\" Then
            fileNM = fileNM + txt01.Text
        Else
            fileNM = fileNM + "\" & txt01.Text
        End If

        ' Checked after the path is built but before the confirmation, so an empty folder never
        ' reaches ExcelExport.
        If (lbl01.Text = String.Empty) Then
            MessageProvider("E9034").Show()    '出力先フォルダが指定されていません。
            Exit Sub
        End If

        '処理前確認メッセージ
        If MessageProvider("Q2001").Show() = Windows.Forms.DialogResult.OK Then

            'Excel出力
            Try
                lbl02.Visible = True
                ' DoEvents lets the "processing" label paint before the export blocks the UI
                ' thread.
                Application.DoEvents()
                ' messageSubText is passed to the export, and on an exception its text is appended
                ' to the E9201 message.
                Call NCCommonLib.NCCommon.ExcelExport(Me.Exportdt, fileNM, TableNM, messageSubText)
            Catch ex As Exception
                lbl02.Visible = False
                Application.DoEvents()
                Result = False
                MessageProvider("E9201", {ex.Message & " " & messageSubText}).Show()
                Exit Sub
            End Try
        Else
            ' Declining the confirmation is reported with I0103 and counts as success in Result.
            lbl02.Visible = False
            Application.DoEvents()
            Result = True
            MessageProvider("I0103", {TableNM & "の出力"}).Show()
            Exit Sub
        End If

        '処理中ラベルを消す
        lbl02.Visible = False
        Application.DoEvents()

        '終了メッセージ設定
        Result = True
        ' Only a completed export reaches here; the form closes, and Result stays True for the
        ' caller.
        MessageProvider("I1003").Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Excel読込
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmd03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd03.Click

        Dim messageSubText As String = String.Empty

        ' Receives the sheet rows from ExcelImportEX; it is copied into Exceldt before the checks.
        Dim SheetData As DataTable = New DataTable

        '入力チェック
        Dim fileNM As String = lbl01.Text
        Dim Exceldt As DataTable = New DataTable

        ' An empty path stops before any confirmation or Excel work.
        If (lbl01.Text = String.Empty) Then
            MessageProvider("E9035").Show()    '読込ファイルが指定されていません。
            Exit Sub
        End If

        '処理前確認メッセージ
        If MessageProvider("Q2002").Show() = Windows.Forms.DialogResult.OK Then
            Application.DoEvents()
            Try
                lbl02.Visible = True
                Application.DoEvents()

                'Excel読込
                Dim excelApplication As New Excel.Application
                ' An Excel instance is started and the workbook is opened through interop, while
                ' ExcelImportEX itself is given only the file path.
                Dim excelBookobj As Excel.Workbook = excelApplication.Workbooks.Open(fileNM)
                excelApplication.ScreenUpdating = False

                Call NCCommonLib.NCCommon.ExcelImportEX(fileNM, TableNM, SheetData, messageSubText)

                excelApplication.Visible = False
                excelApplication.ScreenUpdating = True
                ' Excel is quit and both COM references are released so that no Excel process is
                ' kept alive by this form.
                excelApplication.Quit()
                If System.Runtime.InteropServices.Marshal.IsComObject(excelBookobj) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excelBookobj)
                If System.Runtime.InteropServices.Marshal.IsComObject(excelApplication) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApplication)

                ' Any text returned in messageSubText is treated as a read failure; no transaction
                ' has begun yet, so there is nothing to roll back.
                If Not String.IsNullOrEmpty(messageSubText) Then
                    lbl02.Visible = False
                    MessageProvider("E9037", {messageSubText}).Show()
                    Result = False
                    Exit Sub
                End If

                ' DataTable.Copy gives a separate table with the same columns and rows, so the
                ' cleaning below does not touch SheetData.
                Exceldt = SheetData.Copy()

                '入力チェック
                If Not chkImportdt(Exceldt, TableNM) Then
                    lbl02.Visible = False
                    MessageProvider("E9036").Show()
                    Result = False
                    Exit Sub
                End If

                'トランザクション開始
                If Not (Transaction Is Nothing) Then
                    ' Every service call below receives this same Transaction, and it is committed
                    ' only at the end of the method after all of them succeed.
                    Transaction.BeginTransaction()
                End If
                ' The Using block disposes the service when the branch ends, including when an
                ' exception passes to the Catch.
                Using excelDAO As New Excel_Import_ExportService

                    Select Case TableNM
                        Case "審判記録員"
                            '入力文字数チェック
                            For i As Integer = 0 To Exceldt.Rows.Count - 1
                                ' An empty 区分 passes this test (a null one was already rejected by
                                ' chkImportdt); any other value must be exactly "1", "2" or "3",
                                ' so "01" or " 1" is rejected.
                                If Exceldt.Rows(i)("区分").ToString.Length <> 0 Then
                                    If Not Exceldt.Rows(i)("区分").ToString = "1" Then
                                        If Not Exceldt.Rows(i)("区分").ToString = "2" Then
                                            If Not Exceldt.Rows(i)("区分").ToString = "3" Then
                                                lbl02.Visible = False
                                                Call MessageProvider("E9101", {"区分に1,2,3以外の文字が入力されているデータは読み込めません"}).Show()
                                                Call MessageProvider("E9036").Show()
                                                Transaction.Rollback()
                                                Result = False
                                                Exit Sub
                                            End If
                                        End If
                                    End If
                                End If
                                ' The limit is on .NET string length: a name of 20 characters
                                ' passes, and 21 is rejected.
                                If Exceldt.Rows(i)("審判・記録員名").ToString.Length > 20 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"審判・記録員名に２０桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                                If Exceldt.Rows(i)("仮名").ToString.Length > 20 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"仮名に２０桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                                If Exceldt.Rows(i)("審判記録員英語表記").ToString.Length > 20 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"審判記録員英語表記に２０桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                            Next
                            '改行コード除去
                            For i As Integer = 0 To Exceldt.Rows.Count - 1
                                If Exceldt.Rows(i)("審判・記録員名").ToString.Length <> 0 Then
                                    Exceldt.Rows(i)("審判・記録員名") = Exceldt.Rows(i)("審判・記録員名").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "")
                                End If
                                If Exceldt.Rows(i)("審判記録員英語表記").ToString.Length <> 0 Then
                                    Exceldt.Rows(i)("審判記録員英語表記") = Exceldt.Rows(i)("審判記録員英語表記").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "")

                                End If
                                If Exceldt.Rows(i)("仮名").ToString.Length <> 0 Then
                                    Exceldt.Rows(i)("仮名") = Exceldt.Rows(i)("仮名").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "")
                                Else
                                    ' An empty kana is stored as DBNull rather than an empty
                                    ' string.
                                    Exceldt.Rows(i)("仮名") = DBNull.Value
                                End If
                            Next
                            'データを削除後Insert
                            Call excelDAO.deleteInsert_shinpan_kirokuin(TableNM, Exceldt, Transaction)
                        Case "チーム"
                            '入力文字数チェック
                            For i As Integer = 0 To Exceldt.Rows.Count - 1
                                ' Limits here are 30 characters for both team name columns and 16
                                ' for the prefecture name; the first row that breaks a limit rolls
                                ' back and stops.
                                If Exceldt.Rows(i)("チーム名").ToString.Length > 30 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"チーム名に３０桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                                If Exceldt.Rows(i)("都道府県").ToString.Length > 16 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"都道府県に１６桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                                If Exceldt.Rows(i)("チーム名英語表記").ToString.Length > 30 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"チーム名英語表記に３０桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                            Next
                            '改行コード除去
                            For i As Integer = 0 To Exceldt.Rows.Count - 1
                                If Exceldt.Rows(i)("チーム名").ToString.Length <> 0 Then
                                    ' Only rows with a team name are checked, and team number must
                                    ' pass NCCommon.IsNumeric; the English name is cleaned only in
                                    ' these rows too.
                                    If Not NCCommonLib.NCCommon.IsNumeric(Exceldt.Rows(i)("チーム番号").ToString) Then
                                        lbl02.Visible = False
                                        Call MessageProvider("E9101", {"チーム番号に数値以外の文字が入力されているデータは読み込めません"}).Show()
                                        Call MessageProvider("E9036").Show()
                                        Transaction.Rollback()
                                        Result = False
                                        Exit Sub
                                    End If
                                    Exceldt.Rows(i)("チーム名") = Exceldt.Rows(i)("チーム名").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "")
                                    Exceldt.Rows(i)("チーム名英語表記") = Exceldt.Rows(i)("チーム名英語表記").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "")
                                End If
                                If Exceldt.Rows(i)("都道府県").ToString.Length <> 0 Then
                                    Exceldt.Rows(i)("都道府県") = Exceldt.Rows(i)("都道府県").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "").Replace(" ", "").Replace("　", "")
                                End If
                            Next
                            'データを削除後Insert
                            Call excelDAO.deleteInsert_team(TableNM, Exceldt, Transaction)

                            Dim teamData As DataTable = New DataTable
                            ' After the delete and insert, team rows grouped by team number are
                            ' read inside the same transaction and passed to Distinct_Insert_Team
                            ' only when at least one row comes back.
                            teamData = excelDAO.Get_Team_Groupby_TeamNo(Transaction)
                            If Not (teamData Is Nothing) AndAlso teamData.Rows.Count <> 0 Then
                                excelDAO.Distinct_Insert_Team(teamData, Transaction)
                            End If

                        Case "Ｔ都道府県"
                            '入力文字数チェック
                            For i As Integer = 0 To Exceldt.Rows.Count - 1
                                ' Same 16-character limit and space stripping as the prefecture
                                ' column of the team import.
                                If Exceldt.Rows(i)("都道府県").ToString.Length > 16 Then
                                    lbl02.Visible = False
                                    Call MessageProvider("E9101", {"都道府県に１６桁以上の文字が入力されているデータは読み込めません"}).Show()
                                    Call MessageProvider("E9036").Show()
                                    Transaction.Rollback()
                                    Result = False
                                    Exit Sub
                                End If
                            Next
                            '改行コード除去
                            For i As Integer = 0 To Exceldt.Rows.Count - 1
                                If Exceldt.Rows(i)("都道府県").ToString.Length <> 0 Then
                                    Exceldt.Rows(i)("都道府県") = Exceldt.Rows(i)("都道府県").ToString.Replace(Chr(13) & Chr(10), "").Replace(Chr(13), "").Replace(Chr(10), "").Replace(" ", "").Replace("　", "")
                                End If
                            Next
                            'データを削除後Insert
                            Call excelDAO.deleteInsert_todoufuken(TableNM, Exceldt, Transaction)

                            Dim teamData As DataTable = New DataTable
                            ' After the prefecture table is replaced, every team row's prefecture
                            ' gets the same half- and full-width space removal and is written back
                            ' with update_team_Todoufuken in the transaction.
                            teamData = excelDAO.select_Team()
                            If Not (teamData Is Nothing) AndAlso teamData.Rows.Count <> 0 Then
                                For j As Integer = 0 To teamData.Rows.Count - 1
                                    teamData.Rows(j)("都道府県") = teamData.Rows(j)("都道府県").ToString.Replace(" ", "").Replace("　", "")
                                Next
                                excelDAO.update_team_Todoufuken(teamData, Transaction)
                            End If

                        ' Tables outside the three known names get no length checks and no
                        ' line-break cleaning.
                        Case Else
                            'データを削除後Insert
                            Call excelDAO.deleteInsert(TableNM, Exceldt, Transaction)
                    End Select

                End Using
            Catch ex As Exception
                lbl02.Visible = False
                Application.DoEvents()
                Result = False
                ' Any exception in reading, checking or writing rolls back the transaction and
                ' shows E9201 with the exception message and messageSubText.
                Transaction.Rollback()
                MessageProvider("E9201", {"Excelの読込", ex.Message & " " & messageSubText}).Show()
                Exit Sub
            End Try
        Else
            lbl02.Visible = False
            Application.DoEvents()
            ' Declining the confirmation is reported with I0103 and counts as success in Result.
            Result = True
            MessageProvider("I0103", {TableNM & "の読込"}).Show()
            Exit Sub
        End If

        Result = True
        ' Reached only when the Try finished without an early exit, so every delete, insert and
        ' update in the branch is committed together.
        Transaction.Commit()
        MessageProvider("I1004").Show()
        Me.Close()
        Exit Sub

    End Sub

    ''' <summary>
    ''' 読込データとテーブル定義を比較
    ''' </summary>
    ''' <param name="exceldt"></param>
    ''' <param name="tableName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function chkImportdt(ByVal exceldt As DataTable, ByVal tableName As String) As Boolean
        '列数が異なればERR
        If exceldt.Columns.Count <> Importdt.Columns.Count Then
            ' The layout must match Importdt exactly: with Importdt columns A,B,C, a sheet with
            ' A,C,B fails at index 1, and a sheet with A,B fails on the count.
            Return False
        End If

        '列名が異なればERR
        For i As Integer = 0 To exceldt.Columns.Count - 1
            If exceldt.Columns(i).ColumnName <> Importdt.Columns(i).ColumnName Then
                Return False
            End If
        Next

        '必須項目チェック
        Select Case tableName
            Case "審判記録員"
                ' All DataViews here are the same DefaultView object, so each filter is cleared
                ' before the next one is set.
                Dim dv01 As DataView = exceldt.DefaultView
                ' A row whose 区分 is null makes the filtered table non-empty, and the method shows
                ' the E9101 text and returns False.
                dv01.RowFilter = "区分 IS NULL"
                If dv01.ToTable.Rows.Count <> 0 Then
                    MessageProvider("E9101", {"区分が未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv01.RowFilter = Nothing
                Dim dv02 As DataView = exceldt.DefaultView
                dv02.RowFilter = "審判・記録員名 IS NULL"
                If dv02.ToTable.Rows.Count <> 0 Then
                    MessageProvider("E9101", {"審判・記録員名が未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv02.RowFilter = Nothing
            Case "チーム"
                Dim dv01 As DataView = exceldt.DefaultView
                dv01.RowFilter = "チーム番号 IS NULL"
                If dv01.ToTable.Rows.Count <> 0 Then
                    MessageProvider("E9101", {"チーム番号が未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv01.RowFilter = Nothing
                Dim dv02 As DataView = exceldt.DefaultView
                dv02.RowFilter = "チーム名 IS NULL"
                If dv02.ToTable.Rows.Count <> 0 Then
                    MessageProvider("E9101", {"チーム名が未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv02.RowFilter = Nothing
                Dim dv03 As DataView = exceldt.DefaultView
                dv03.RowFilter = "チーム番号 IS NOT  NULL"

                ' A distinct list of non-null team numbers is built; because null numbers were
                ' already rejected, a count lower than the row count means a duplicate, e.g.
                ' numbers 1,2,2 give 2 distinct values against 3 rows.
                Dim dtdistinct As DataTable = dv03.ToTable("DistinctTable", True, "チーム番号")
                If dtdistinct.Rows.Count <> 0 Then
                    If dtdistinct.Rows.Count <> exceldt.Rows.Count Then
                        MessageProvider("E9101", {"チーム番号が重複しているデータは読み込めません"}).Show()
                        Return False
                    End If
                End If
                dv03.RowFilter = Nothing
            Case "Ｔ都道府県"
                Dim dv01 As DataView = exceldt.DefaultView
                dv01.RowFilter = "都道府県 IS NULL"
                If dv01.ToTable.Rows.Count <> 0 Then
                    MessageProvider("E9101", {"都道府県が未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv01.RowFilter = Nothing
        End Select

        ' The only path to True is passing the layout check and, for the three known tables, every
        ' required-column check.
        Return True
    End Function

    ''' <summary>
    ''' ファイル名の正当性チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function chkFileNM() As Boolean
        ' GetInvalidFileNameChars covers the characters listed in E9047 (\ / : * ? " < > |) and
        ' also control characters, so any of them in the output name is rejected.
        Dim invalidChars As Char() = System.IO.Path.GetInvalidFileNameChars()

        ' 記号が含まれているか
        If txt01.Text.IndexOfAny(invalidChars) >= 0 Then
            ' 含まれている場合
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Closing is delegated to the shared ToolStripMenuItem_Click handler, with the form's type
    ''' passed as the sender.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '終了処理
        Call ToolStripMenuItem_Click(Me.GetType(), e)
    End Sub

    Private Sub Excel_Import_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Function keys are routed to cmd03 (read), cmd02 (write) and btnClose by their argument
        ' positions in functionKey_ButtonClick; the Nothing arguments leave those key slots
        ' unassigned.
        Call NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Me.cmd03, Me.cmd02, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Me.btnClose)

    End Sub

End Class
