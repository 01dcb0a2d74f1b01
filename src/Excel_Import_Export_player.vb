' Exports one team's player rows to an .xlsx file, or reads such a file back into the database,
' depending on Mode ("0" import, "1" export). OnLoad sets up the controls for the chosen mode.
' cmd01 puts a chosen file or folder into lbl01, which cmd02 (export) or cmd03 (import) then uses
' as its path. Import reads the sheet with ExcelImportEX, checks it against Importdt and checks
' each field, and only then opens the shared Transaction and writes through
' Excel_Import_ExportService. Result tells the opener whether the run finished, and TableNM names
' the data set on both paths.
Imports NCCommonLib.NCCommon
Imports NCCommonLib.AppSettings
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports NC.Fx.Data.Xls.Excel


''' <summary>
''' The opener must set Mode before the form loads, Exportdt before an export and Importdt before an
''' import, because none of them is defaulted here.
''' </summary>
Public Class Excel_Import_Export_player
    Inherits NCCommonLib.AbsInputForm
    ''' <summary>
    ''' トランザクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Transaction As NC.Fx.Data.FxTransaction = New NC.Fx.Data.FxTransaction
    ''' <summary>
    ''' メンバー変数
    ''' </summary>
    ''' <remarks></remarks>
    Private _mode As String
    ''' <summary>
    ''' Used as the default file name suffix, as the name passed to the Excel helpers and as the
    ''' table name given to deleteInsert_player.
    ''' </summary>
    Private _TableNM As String
    Private _Importdt As DataTable
    Private _Exportdt As DataTable
    ''' <summary>
    ''' Reset to False on load; set True after a successful run or when the user declines the
    ''' confirmation prompt, False on any error.
    ''' </summary>
    Private _Result As Boolean
    ''' <summary>
    ''' MODE (0=Import,1=Export)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Mode() As String
        Get
            Mode = _mode
        End Get
        Set(ByVal value As String)
            _mode = value
        End Set
    End Property
    ''' <summary>
    ''' Export/Import対象テーブル名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TableNM() As String
        Get
            TableNM = _TableNM
        End Get
        Set(ByVal value As String)
            _TableNM = value
        End Set
    End Property
    ''' <summary>
    ''' 入力データテーブル
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Importdt() As DataTable
        Get
            Importdt = _Importdt
        End Get
        Set(ByVal value As DataTable)
            _Importdt = value
        End Set
    End Property
    ''' <summary>
    ''' 出力データテーブル
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Exportdt() As DataTable
        Get
            Exportdt = _Exportdt
        End Get
        Set(ByVal value As DataTable)
            _Exportdt = value
        End Set
    End Property
    ''' <summary>
    ''' 処理結果(True=OK,False=Miss)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Result() As Boolean
        Get
            Result = _Result
        End Get
        Set(ByVal value As Boolean)
            _Result = value
        End Set
    End Property
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()


        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    ''' <summary>
    ''' Configures the dialog for the current Mode; a Mode other than "0" or "1" leaves the controls
    ''' as designed and both action buttons in their designer state.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        'ヘルプポップアップ位置
        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_Excel_Import_Export_Player
        '画面表示
        Me.Text = Me.txtTeamNM.Text & " EXCEL出力・読込"
        '   初期処理
        lbl02.Visible = False
        ' lbl02 is the busy notice, shown only while an export or import runs.
        lbl02.Text = "処理中です。しばらくお待ちください。"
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

                ' Default export name is the team name trimmed and stripped of half- and
                ' full-width spaces plus TableNM, e.g. " A チーム" with TableNM "選手" gives
                ' "Aチーム選手.xlsx".
                txt01.Text = _
                           Trim(Me.txtTeamNM.Text).Replace(" ", "").Replace("　", "") & Me.TableNM & ".xlsx"

        End Select
        Result = False
    End Sub

    #Region "リンクボタン押下処理"
    ''' <summary>
    ''' Fills lbl01 with the chosen import file (Mode "0") or export folder (Mode "1"); an empty
    ''' choice clears lbl01, which makes cmd02/cmd03 stop with E9034/E9035.
    ''' </summary>
    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click
        Select Case Mode
            Case "0"
                'ファイル取得
                With ofd01
                    ' Only .xlsx workbooks are offered, matching what the export writes.
                    .Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.XLSX;*.xlsx"
                    .Title = "読込対象のExcelﾌｧｲﾙを選択してください。"
                    .RestoreDirectory = True

                    'ダイアログを表示する
                    .ShowDialog()
                    'OKボタンがクリックされたとき、選択されたファイル名を表示する
                    If .FileName <> "" Then
                        lbl01.Text = .FileName
                    Else
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With
            Case "1"
                'フォルダ取得
                With fbd01
                    .ShowNewFolderButton = True
                    'ダイアログを表示する
                    .ShowDialog()
                    'OKボタンがクリックされたとき、選択されたファイル名を表示する
                    If .SelectedPath <> "" Then
                        lbl01.Text = .SelectedPath
                    Else
                        lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With

        End Select

    End Sub
    ''' <summary>
    ''' Export: checks the file name, builds the full path, then writes only this team's rows after
    ''' the user confirms.
    ''' </summary>
    Private Sub cmd02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd02.Click

        'エクセル出力
        Dim Msg As String = String.Empty
        Body.ClearColor()
        ' Rejects names containing any character that Path.GetInvalidFileNameChars lists, before
        ' any path is built.
        If chkFileNM() Then
            txt01.ClearError()
        Else
            txt01.SetError(MessageProvider("E9047", "\/:*?<>｜"""))
            MessageProvider("E9047", "\/:*?<>｜""").Show()
            txt01.Focus()
            Exit Sub
        End If

        ' A name without the ".xlsx" ending only triggers the Q2003 prompt; choosing OK continues
        ' with the name exactly as typed, with no extension added.
        If NCCommonLib.NCCommon.Right(txt01.Text, 4) <> ".xlsx" AndAlso NCCommonLib.NCCommon.Right(txt01.Text, 5) <> ".xlsx" Then
            If MessageProvider("Q2003").Show = Windows.Forms.DialogResult.Cancel Then
                MessageProvider("I1008").Show()
                Exit Sub
            End If
        End If
        ' Joins folder and file name so that exactly one separator sits between them, e.g.
        ' "D:\data" + "a.xlsx" and "D:\data\" + "a.xlsx" both give "D:\data\a.xlsx".
        Dim dlg As String = lbl01.Text
        If NCCommonLib.NCCommon.Right(dlg, 1) = "\" Then
            dlg = dlg + txt01.Text
        Else
            dlg = dlg + "\" + txt01.Text
        End If
        ' Checked after the join, so with no folder chosen dlg would be just "\" plus the name;
        ' this guard stops before it is used.
        If lbl01.Text = String.Empty Then
            MessageProvider("E9034").Show()
            Exit Sub
        End If
        ' Declining the confirmation still counts as a finished run (Result True) and closes
        ' nothing.
        If MessageProvider("Q2001").Show = Windows.Forms.DialogResult.OK Then
            Try
                lbl02.Visible = True
                ' DoEvents lets lbl02 paint before the long Excel work blocks the UI thread.
                System.Windows.Forms.Application.DoEvents()
                'Null出力
                Dim dv As DataView = Exportdt.DefaultView
                ' Filters to the current team; a non-numeric txtTeamNo makes Integer.Parse throw,
                ' which lands in the Catch and shows E9201.
                dv.RowFilter = "チーム番号 = " & Integer.Parse(txtTeamNo.Text)
                ' Exportdt itself is replaced by the filtered table, so later exports from this
                ' form only ever see this team's rows.
                Exportdt = dv.ToTable
                Dim Exdt As DataTable = Exportdt.Copy
                ' 打方 is left out of the sheet; the import side removes it from both tables before
                ' comparing columns, so an exported file can be read back.
                If Exdt.Columns.Contains("打方") = True Then Exdt.Columns.Remove("打方")
                ' Msg is passed with the call and appended to the E9201 text if the export throws.
                ExcelExport(Exdt, dlg, TableNM, Msg)

            Catch ex As Exception
                lbl02.Visible = False
                System.Windows.Forms.Application.DoEvents()
                Result = False
                MessageProvider("E9201", ex.Message & " " & Msg).Show()
                Exit Sub

            End Try
        Else
            lbl02.Visible = False
            System.Windows.Forms.Application.DoEvents()
            Result = True
            MessageProvider("I0103", TableNM & "の出力").Show()
            Exit Sub
        End If

        ' Reached only when the export did not throw; the form closes with Result True.
        lbl02.Visible = False
        System.Windows.Forms.Application.DoEvents()
        Result = True
        MessageProvider("I1003").Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Import: reads the workbook, runs every check on the rows, and only then writes the rows
    ''' inside Transaction, committing at the end.
    ''' </summary>
    Private Sub cmd03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd03.Click
        'エクセル読込
        Dim Msg As String = String.Empty
        Dim dt As New DataTable
        Dim EXdt As New DataTable
        Dim dlg As String = lbl01.Text
        If lbl01.Text = String.Empty Then
            MessageProvider("E9035").Show()
            Exit Sub
        End If
        If MessageProvider("Q2002").Show = Windows.Forms.DialogResult.OK Then
            System.Windows.Forms.Application.DoEvents()
            Try
                lbl02.Visible = True
                System.Windows.Forms.Application.DoEvents()
                ' The workbook is opened through Excel automation, while ExcelImportEX is given
                ' only the path; both COM references are released once the read returns.
                Dim xls As New Excel.Application
                Dim book As Excel.Workbook

                book = xls.Workbooks.Open(dlg)
                xls.ScreenUpdating = False
                ExcelImportEX(dlg, TableNM, EXdt, Msg)

                xls.Visible = False
                xls.ScreenUpdating = True
                xls.Quit()
                If System.Runtime.InteropServices.Marshal.IsComObject(book) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(book)
                If System.Runtime.InteropServices.Marshal.IsComObject(xls) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xls)

                ' Works on a copy without 打方 so that its columns line up with Importdt minus 打方 in
                ' chkImportdt.
                dt = EXdt.Copy
                If dt.Columns.Contains("打方") = True Then dt.Columns.Remove("打方")

                ' Column layout, required fields and duplicate back numbers are checked first;
                ' chkImportdt shows its own message and E9036 follows.
                If chkImportdt(dt) = False Then
                    MessageProvider("E9036").Show()
                    lbl02.Visible = False
                    System.Windows.Forms.Application.DoEvents()
                    Result = False
                    Transaction.Rollback()
                    Result = False
                    Exit Sub
                End If
                ' Each row's team number must equal txtTeamNo as text, so "05" is rejected when
                ' the team box holds "5".
                For i As Integer = 0 To dt.Rows.Count - 1
                    If dt.Rows(i)("チーム番号").ToString <> txtTeamNo.Text Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E0107").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next
                'チーム番号、背番号の精査
                For i As Integer = 0 To dt.Rows.Count - 1
                    If Not IsNumeric(dt.Rows(i)("チーム番号").ToString) Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "チーム番号に数値以外の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next
                For i As Integer = 0 To dt.Rows.Count - 1
                    If Not IsNumeric(dt.Rows(i)("背番号").ToString) Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "背番号に数値以外の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Up to three characters pass, e.g. "123" is accepted and "1234" rejected.
                    If dt.Rows(i)("背番号").ToString.Length > 3 Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "背番号に３桁以上入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Up to 20 characters pass; the limit counts characters, not bytes.
                    If dt.Rows(i)("選手名").ToString.Length > 20 Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "選手名に２０桁以上の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                For i As Integer = 0 To dt.Rows.Count - 1
                    If dt.Rows(i)("仮名").ToString.Length > 20 Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "仮名に２０桁以上の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                For i As Integer = 0 To dt.Rows.Count - 1
                    ' The trimmed value is written back into the row before the length test, so
                    ' the trimmed form is both checked and stored; up to 9 characters pass.
                    dt.Rows(i)("通算成績番号") = Trim(dt.Rows(i)("通算成績番号").ToString)
                    If dt.Rows(i)("通算成績番号").ToString.Length > 9 Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "通算成績番号に９桁以上の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                Dim FirstNameCnt As Integer
                For i As Integer = 0 To dt.Rows.Count - 1
                    'FirstNameのバイト数が20バイトを超えるデータは読込めないとする
                    FirstNameCnt = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(dt.Rows(i)("FirstName").ToString)
                    If FirstNameCnt > 20 Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "FirstNameに20バイト以上の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next
                Dim LastNameCnt As Integer
                For i As Integer = 0 To dt.Rows.Count - 1
                    'LastNameのバイト数が20バイトを超えるデータは読込めないとする
                    LastNameCnt = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(dt.Rows(i)("LastName").ToString)
                    ' Same Shift_JIS 20-byte limit as FirstName.
                    If LastNameCnt > 20 Then
                        lbl02.Visible = False
                        System.Windows.Forms.Application.DoEvents()
                        Result = False
                        Transaction.Rollback()
                        MessageProvider("E9101", "LastNameに20バイト以上の文字が入力されているデータは読込めません").Show()
                        MessageProvider("E9036").Show()
                        Exit Sub
                    End If
                Next

                ' The transaction starts only after every check has passed, so a rejected sheet
                ' never reaches the database.
                If Not Transaction Is Nothing Then Transaction.BeginTransaction()
                Using dao As New Excel_Import_ExportService

                    ' Line breaks from multi-line cells are removed from 選手名 and 仮名; an empty 仮名
                    ' is stored as DBNull instead of an empty string.
                    For i As Integer = 0 To dt.Rows.Count - 1
                        '	スプレッドチェンジ後画面表示時に改行コードを削除する
                        If dt.Rows(i)("選手名").ToString.Length <> 0 Then
                            dt.Rows(i)("選手名") = _
                            dt.Rows(i)("選手名").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
                        End If

                        '	スプレッドチェンジ後画面表示時に改行コードを削除する
                        If dt.Rows(i)("仮名").ToString.Length <> 0 Then
                            dt.Rows(i)("仮名") = _
                            dt.Rows(i)("仮名").ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")
                        Else
                            dt.Rows(i)("仮名") = System.DBNull.Value
                        End If

                    Next

                    '選手テーブル更新
                    dao.deleteInsert_player(Me.TableNM, dt, Transaction)

                    '選手背番号テーブル更新
                    Dim dtBackNo As New DataTable
                    ' Reads back the team's rows grouped by team and back number inside the same
                    ' transaction, so the rows just written are seen; Distinct_Insert_player runs
                    ' only when that result has rows.
                    dtBackNo = dao.Get_player_Groupby_TeamNo_And_BackNO(Integer.Parse(txtTeamNo.Text), Transaction)
                    If Not dtBackNo Is Nothing AndAlso dtBackNo.Rows.Count <> 0 Then
                        dao.Distinct_Insert_player(Integer.Parse(txtTeamNo.Text), dtBackNo, Transaction)
                    End If

                End Using

            Catch ex As Exception
                ' Any exception during the read, the checks or the writes rolls back the
                ' transaction and leaves Result False.
                lbl02.Visible = False
                System.Windows.Forms.Application.DoEvents()
                Result = False
                Transaction.Rollback()
                MessageProvider("E9201", "Excelの読込が", ex.Message & " " & Msg).Show()
                Exit Sub

            End Try
        Else
            ' Declining the confirmation counts as finished (Result True) without touching the
            ' database.
            lbl02.Visible = False
            System.Windows.Forms.Application.DoEvents()
            Result = True
            MessageProvider("I0103", TableNM & "の読込").Show()
            Exit Sub

        End If
        ' Commit runs only after the Using block has ended without an exception.
        Result = True
        Transaction.Commit()
        MessageProvider("I1004").Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Returns False, having shown its own message for content errors, when the sheet's shape or
    ''' required content does not match Importdt.
    ''' </summary>
    Private Function chkImportdt(ByVal exceldt As DataTable) As Boolean
        '列数の精査
        Dim dt As DataTable = Importdt.Copy
        ' Importdt also loses 打方, because the sheet being checked had it removed.
        If dt.Columns.Contains("打方") = True Then dt.Columns.Remove("打方")
        ' Column count and then column names are compared by position, so the same columns in a
        ' different order are rejected.
        If exceldt.Columns.Count <> dt.Columns.Count Then Return False

        '列名の精査
        For i As Integer = 0 To exceldt.Columns.Count - 1
            If exceldt.Columns(i).ColumnName <> dt.Columns(i).ColumnName Then
                Return False
            End If
        Next

        '必須項目(チーム番号)の入力チェック
        Dim ckDV As DataView

        ckDV = exceldt.DefaultView
        ' Only NULL cells are caught here; DefaultView is shared by all three required-field
        ' checks, so each filter is cleared afterwards.
        ckDV.RowFilter = "チーム番号 IS NULL"
        If ckDV.ToTable.Rows.Count <> 0 Then
            MessageProvider("E9101", "チーム番号が未入力のデータは読込めません").Show()
            Return False

        End If
        ckDV.RowFilter = Nothing


        '必須項目(選手名)の入力チェック
        Dim ckDV0 As DataView

        ckDV0 = exceldt.DefaultView
        ckDV0.RowFilter = "選手名 IS NULL"
        If ckDV0.ToTable.Rows.Count <> 0 Then
            MessageProvider("E9101", "選手名が未入力のデータは読込めません").Show()
            Return False

        End If
        ckDV0.RowFilter = Nothing


        '必須項目(背番号)の入力チェック
        Dim ckDV1 As DataView

        ckDV1 = exceldt.DefaultView
        ckDV1.RowFilter = "背番号 IS NULL"
        If ckDV1.ToTable.Rows.Count <> 0 Then
            MessageProvider("E9101", "背番号が未入力のデータは読込めません").Show()
            Return False

        End If
        ckDV1.RowFilter = Nothing

        '背番号の重複精査
        Dim distinctDv As DataView
        Dim distinctDt As New DataTable
        distinctDv = exceldt.DefaultView
        ' Counts distinct back numbers; fewer distinct values than rows means a duplicate, e.g. 1,
        ' 2, 2 gives 2 against 3 rows and is rejected.
        distinctDt = distinctDv.ToTable("DistinctTable", True, "背番号")
        ' An empty sheet skips the duplicate check and passes.
        If distinctDt.Rows.Count <> 0 Then
            If distinctDt.Rows.Count <> exceldt.Rows.Count Then
                MessageProvider("E9101", "背番号が重複しているデータは読込めません").Show()
                Return False
            End If
        End If

        Return True

    End Function
    ''' <summary>
    ''' True when the typed name contains none of the characters listed by
    ''' Path.GetInvalidFileNameChars, e.g. "a:b.xlsx" returns False; an empty name returns True.
    ''' </summary>
    Private Function chkFileNM() As Boolean
        Dim invalids As String = String.Concat(Path.GetInvalidFileNameChars())
        Dim index As Integer = txt01.Text.IndexOfAny(invalids.ToCharArray())
        If index < 0 Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region "ファンクションボタンイベント"
    ''' <summary>
    ''' The close button goes through the shared menu handler, passed this form's type.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub
    Private Sub Excel_Import_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Hands key presses to the shared function-key handler, passing cmd03, cmd02 and btnClose
        ' in their slot positions and Nothing for every other slot.
        Call functionKey_ButtonClick(e, Nothing, Nothing, cmd03, cmd02, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnClose)
    End Sub

#End Region

End Class
