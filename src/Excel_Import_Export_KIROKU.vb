' Lets the user pick an .xlsx workbook, reads the sheet named after TableNM into a DataTable and
' hands it back through Exceldt and Result once the form closes. The caller sets Mode, TableNM and
' the template table Importdt; OnLoad only lays out the screen for mode "0". cmd01 stores the
' chosen path in lbl01, and cmd03 reads that path, imports the sheet through NCCommonLib, checks
' its columns against the template in chkImportdt and checks every 区分 value. On success it copies
' the rows into Exceldt, sets Result True and closes; failures after the import show a message and
' return with Result False, leaving the form open.
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Utilities
Imports SpreadsheetGear

Public Class Excel_Import_Export_KIROKU
    Inherits NCCommonLib.AbsInputForm

#Region "メンバー変数"
    ''' <summary>
    ''' Created with the form and reused by every cmd03 click; it is begun before the 区分 check and
    ''' rolled back on every exit path after that.
    ''' </summary>
    Dim Transaction As FxTransaction = New FxTransaction
#End Region

#Region "バインド変数"
    ''' <summary>
    ''' Only "0" (import) is handled by OnLoad and cmd01; any other value leaves both with nothing
    ''' to do.
    ''' </summary>
    Private _mode As String
    ''' <summary>処理モード取得・設定</summary>
    Property Mode() As String
        Get
            Return _mode
        End Get
        Set(ByVal value As String)
            _mode = value
        End Set
    End Property

    ''' <summary>
    ''' Used as the sheet name passed to the import and as the key for the table-specific checks in
    ''' OnLoad and chkImportdt.
    ''' </summary>
    Private _TableNM As String
    ''' <summary>テーブル名称取得・設定</summary>
    Property TableNM() As String
        Get
            Return _TableNM
        End Get
        Set(ByVal value As String)
            _TableNM = value
        End Set
    End Property

    ''' <summary>
    ''' Template whose column names define what chkImportdt accepts. Nothing in this form assigns
    ''' it; if it is left Nothing, chkImportdt throws and cmd03's Catch reports it as an unexpected
    ''' error.
    ''' </summary>
    Private _Importdt As DataTable
    ''' <summary>読込用テーブル取得・設定</summary>
    Property Importdt() As DataTable
        Get
            Return _Importdt
        End Get
        Set(ByVal value As DataTable)
            _Importdt = value
        End Set
    End Property

    Private _Exportdt As DataTable
    ''' <summary>出力用テーブル取得・設定</summary>
    Property Exportdt() As DataTable
        Get
            Return _Exportdt
        End Get
        Set(ByVal value As DataTable)
            _Exportdt = value
        End Set
    End Property

    ''' <summary>
    ''' Set to Nothing at the start of every import and filled only on success, so a caller sees
    ''' rows only after a successful read.
    ''' </summary>
    Private _Exceldt As DataTable
    ''' <summary>読込用テーブル取得・設定</summary>
    Property Exceldt() As DataTable
        Get
            Return _Exceldt
        End Get
        Set(ByVal value As DataTable)
            _Exceldt = value
        End Set
    End Property

    ''' <summary>
    ''' Reset to False on load; the caller reads it after the form closes to decide whether Exceldt
    ''' holds usable data.
    ''' </summary>
    Private _Result As Boolean
    ''' <summary>読込処理可否取得・設定</summary>
    Property Result() As Boolean
        Get
            Return _Result
        End Get
        Set(ByVal value As Boolean)
            _Result = value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' デフォルトのコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "イベント処理"

#Region "フォームオンロード"
    ''' <summary>
    ''' このフォームが呼ばれた時に実行する処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The base load runs first, so the help path set below overrides whatever the base class
        ' assigned.
        MyBase.OnLoad(e)

        '「いつでもヘルプ」のパス設定
        Me._helpPOS = NCCommonLib.AppSettings.Instance.HelpPOS_SBE010

        Me.Text = "EXCEL読込"
        Me.lbl02.Visible = False
        Me.lbl02.Text = "処理中です。しばらくお待ちください。"

        Select Case Me.Mode
            Case "0"    '読込処理

                Me.cmd03.Enabled = True
                Me.cmd01.Text = "読込ファイル名参照"
                ' 使用不可項目を非表示
                Me.lbl03.Visible = False
                Me.txt01.Visible = False
                Dim msg As String = String.Empty

                ' Only Ｔ記録新 adds a required-field note; for other tables msg stays empty and the
                ' label shows just the sheet-name rule.
                Select Case TableNM
                    Case "Ｔ記録新"
                        msg = "・年度、区分、項目ＩＤは必須項目です。"
                        Me._helpPOS = NCCommonLib.AppSettings.Instance.HelpPOS_SBE010
                End Select

                ' Chr(13) & Chr(10) is a CR/LF line break, putting the required-field note on its
                ' own line under the sheet-name instruction.
                Me.lbl04.Text = "・Excelのシート名は「" & TableNM & "｣にしてください。" & Chr(13) & Chr(10) & msg
                Me.lbl04.Visible = True

        End Select

        '初期値設定
        Me.Result = False
    End Sub
#End Region

#Region "参照"
    ''' <summary>
    ''' 参照処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click
        Select Case Me.Mode
            Case "0"    '読込処理
                With Me.ofd01
                    .Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.XLSX;*.xlsx"
                    .Title = "読込対象のExcelﾌｧｲﾙを選択してください。"
                    .RestoreDirectory = True
                    .ShowDialog()

                    ' A cancelled dialog leaves FileName empty, so lbl01 is cleared, which makes
                    ' cmd03 refuse with E9035 instead of using an old path.
                    If .FileName <> "" Then
                        Me.lbl01.Text = .FileName
                    Else
                        Me.lbl01.Text = String.Empty
                        Exit Sub
                    End If
                End With

            Case Else

        End Select
    End Sub
#End Region

#Region "EXCEL⇒DB"
    ''' <summary>
    ''' EXCEL⇒DBの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmd03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd03.Click
        Dim errorMessage As String = String.Empty
        Dim dt As New DataTable
        ' This local hides the Importdt property: the import fills this fresh table, while
        ' chkImportdt still compares against the property's template.
        Dim Importdt As New DataTable
        Dim strFileName As String = lbl01.Text

        Exceldt = Nothing

        If lbl01.Text = String.Empty Then
            Call Me.MessageProvider("E9035").Show()
            Exit Sub
        End If

        ' Nothing is read unless the user confirms with OK.
        If Me.MessageProvider("Q0009").Show() = Windows.Forms.DialogResult.OK Then

            ' DoEvents lets the confirmation close and the busy label paint before the long Excel
            ' work blocks the UI thread.
            Application.DoEvents()

            Try
                '読込ラベルON
                Me.lbl02.Visible = True

                Application.DoEvents()

                ' Excel is started and the workbook opened here, but the rows are read by
                ' ExcelImportEX from the file name; the Excel objects are quit and released right
                ' after it returns.
                Dim app As Excel.Application = New Excel.Application()
                Dim xbook As Excel.Workbook = app.Workbooks.Open(strFileName)

                app.ScreenUpdating = False

                ' Fills Importdt from the sheet named TableNM and reports problems through
                ' errorMessage rather than by throwing.
                NCCommonLib.NCCommon.ExcelImportEX(strFileName, TableNM, Importdt, errorMessage)
                app.Visible = False
                app.ScreenUpdating = True

                app.Quit()

                If System.Runtime.InteropServices.Marshal.IsComObject(xbook) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(xbook)
                If System.Runtime.InteropServices.Marshal.IsComObject(app) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(app)

                If Not String.IsNullOrEmpty(errorMessage) Then
                    Me.lbl02.Visible = False
                    Call Me.MessageProvider("E9037", {errorMessage}).Show()
                    Result = False
                    Exit Sub
                End If

                ' Later checks run on a copy, so the table built by the import is left untouched.
                dt = Importdt.Copy

                '項目チェック
                If Not chkImportdt(dt, TableNM) Then
                    Me.lbl02.Visible = False
                    Call Me.MessageProvider("E9036").Show()
                    Result = False
                    Exit Sub
                End If

                If Transaction IsNot Nothing Then
                    Transaction.BeginTransaction()
                End If

                Dim impcno As Integer = 0
                Dim i As Integer = 0
                ' Only an empty value or exactly "1", "2" or "3" passes. For example a 区分 of "4"
                ' or " 1" stops the loop at that row, shows E9101 then E9036, and rolls back.
                For i = impcno To dt.Rows.Count - 1
                    If dt.Rows(i)("区分").ToString.Length = 0 Then
                        Continue For
                    ElseIf dt.Rows(i)("区分").ToString = "1" Then
                        Continue For
                    ElseIf dt.Rows(i)("区分").ToString = "2" Then
                        Continue For
                    ElseIf dt.Rows(i)("区分").ToString = "3" Then
                        Continue For
                    Else
                        Me.lbl02.Visible = False
                        Me.MessageProvider("E9101", {"区分に1,2,3以外の文字が入力されているデータは読み込めません"}).Show()
                        Call Me.MessageProvider("E9036").Show()
                        Transaction.Rollback()
                        Result = False
                        Exit Sub
                    End If
                Next

                ' No database work runs between Begin and here, so the transaction is always
                ' rolled back, even on success.
                If Transaction IsNot Nothing Then
                    Transaction.Rollback()
                End If

                ' A separate copy is handed to the caller through Exceldt.
                Exceldt = dt.Copy

            Catch ex As Exception
                ' Any exception, including one from the Excel interop or the template check, ends
                ' here; errorMessage is appended so a partial message from the import is not lost.
                Me.lbl02.Visible = False
                Application.DoEvents()
                Result = False
                Transaction.Rollback()
                '不測の事態が発生しました。
                Me.MessageProvider("E9201", {"Excelの読込", ex.Message & " " & errorMessage}).Show()
                Exit Sub
            End Try
        Else
            Me.lbl02.Visible = False
            Application.DoEvents()

            Result = True

            Me.MessageProvider("I0103", {Me.TableNM & "の読込"}).Show()
            Exit Sub
        End If

        ' Reached only when every check has passed.
        Result = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True when dtExcel has the same number of columns as the Importdt template, each
    ''' template column is found in dtExcel under its expected header, and, for Ｔ記録新, no row has 年度,
    ''' 区分 or 項目ＩＤ null.
    ''' </summary>
    Private Function chkImportdt(dtExcel As DataTable, tableName As String) As Boolean
        Dim flg As Boolean

        ' The column count must match exactly, so an Excel sheet with one extra column fails even
        ' if all required headers are present.
        If dtExcel.Columns.Count <> Importdt.Columns.Count Then
            Return False
        End If

        Dim colcount As Integer
        Dim ecolcount As Integer
        ' For each template column the inner loop scans the Excel headers; Exit For leaves flg
        ' True on a match, and otherwise flg ends False after the last header.
        For colcount = 0 To Importdt.Columns.Count - 1
            For ecolcount = 0 To dtExcel.Columns.Count - 1
                ' Several template names expect a different Excel header: for example template
                ' チーム名１ matches only an Excel column 先攻チーム, so a sheet whose header is チーム名１
                ' fails.
                flg = False
                Select Case Importdt.Columns(colcount).ColumnName
                    Case "チーム名１"
                        If "先攻チーム" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "チーム名２"
                        If "後攻チーム" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "先合計"
                        If "先攻得点" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "後合計"
                        If "後攻得点" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "記録１"
                        If "先攻内訳" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "記録２"
                        If "後攻内訳" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "項目"
                        If "項目名" = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    Case "項目ＩＤ", "記録率", "記録番号", "時間", "年度", "区分", "試合番号", "イニング"
                        If Importdt.Columns(colcount).ColumnName = dtExcel.Columns(ecolcount).ColumnName Then
                            flg = True
                            Exit For
                        End If
                    ' 大会名 and 記録 are accepted without looking at any Excel header.
                    Case "大会名", "記録"

                        flg = True
                        Exit For
                    ' Any template column not named above rejects the whole sheet at once.
                    Case Else
                        Return False
                End Select
            Next
            If flg = False Then
                Return False
            End If
        Next

        Select Case tableName
            Case "Ｔ記録新"
                Dim dv As DataView
                dv = dtExcel.DefaultView
                ' The same DefaultView is reused for each filter, and each filter is cleared
                ' afterwards so the view is left unfiltered.
                dv.RowFilter = "年度 IS NULL"
                If dv.ToTable.Rows.Count <> 0 Then
                    Me.MessageProvider("E9101", {"年度が未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv.RowFilter = Nothing

                dv = dtExcel.DefaultView
                dv.RowFilter = "区分 IS NULL"
                If dv.ToTable.Rows.Count <> 0 Then
                    Me.MessageProvider("E9101", {"区分IDが未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv.RowFilter = Nothing

                dv = dtExcel.DefaultView
                dv.RowFilter = "項目ＩＤ IS NULL"
                If dv.ToTable.Rows.Count <> 0 Then
                    Me.MessageProvider("E9101", {"項目IDが未入力のデータは読み込めません"}).Show()
                    Return False
                End If
                dv.RowFilter = Nothing
            Case Else

        End Select

        Return True

    End Function
#End Region

#Region "画面終了"
    ''' <summary>
    ''' 画面を終了する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The close button is routed through the base form's menu handler, with the form's type as
        ' sender.
        Me.ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

#End Region

#Region "キー押下処理"
    ''' <summary>
    ''' キー押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Excel_Import_Export_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The shared helper maps function keys to the buttons in its argument list; only cmd03 and
        ' btnClose are wired, and every other slot is Nothing.
        Call NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Me.cmd03, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Me.btnClose)
    End Sub
#End Region

#End Region

#Region "各処理"

#End Region

End Class
