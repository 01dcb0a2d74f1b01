Imports NC.Fx.Data
Imports NC.Fx.Utilities
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows.Forms.EditControl
Imports NC.Fx.Windows.Forms.FxSpread
Imports NCCommonLib

Public Class SBE008
    Inherits AbsInputForm

#Region " コンストラクタ "

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        txt01.BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        txt02.BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)

        spd01.NofocuseSelectBackColor = System.Drawing.Color.FromName(AppSettings.Instance.SpreadSelectedColor)
        ' The field initializer has already read the setting before this line runs, so this only
        ' replaces a null or empty setting with "FALSE".
        If String.IsNullOrEmpty(_Header_Clear) Then
            _Header_Clear = "FALSE"
        End If
    End Sub

#End Region

#Region " イベント "
    
    ''' <summary>
    ''' One transaction object serves add, modify and delete; each begins it, then commits it or
    ''' rolls it back.
    ''' </summary>
    Dim Transaction As FxTransaction = New FxTransaction
    ''' <summary>
    ''' Holds a copy of the most recently loaded list; each reload refreshes it, and the Excel
    ''' import and export both read it.
    ''' </summary>
    Dim Todoufukendt As DataTable = New DataTable
    Dim _Header_Clear As String = AppSettings.Instance.Header_Clear


#Region " ロード・終了"
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        _helpPos = AppSettings.Instance.HelpPOS_SBE008
        Me.Text = "都道府県・市区町村の登録"
        spd01.HorizontalScroll.Visible = False
        SetTodofukenList()
        Me.txt01.Text = String.Empty
        Me.txt02.Text = String.Empty
    End Sub
#End Region


    ''' <summary>
    ''' データのセット
    ''' </summary>
    Private Sub SetTodofukenList()
        Dim dt As DataTable
        Using service As New SBE008Service
            dt = service.GetTodofukenList()
        End Using
        ' The copy is taken before the empty check, so an empty result also replaces the cached
        ' table.
        Todoufukendt = dt.Copy

        ' With no rows the grid is still imported so it shows an empty list, and export is
        ' disabled. The Modify and Delete buttons keep whatever state they had.
        If dt Is Nothing Or dt.Rows.Count = 0 Then
            spd01.MappingProvider.Item("TodofukenList").Import(dt)
            Me.txt01.Text = String.Empty
            Me.txt02.Text = String.Empty
            btnCSVOutput.Enabled = False
            txt01.Focus()
            Exit Sub
        End If

        ' Only reached with at least one row, so both buttons end up enabled here.
        btnModify.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btnDelete.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0

        spd01.MappingProvider.Item("TodofukenList").Import(dt)
        btnCSVInput.Enabled = True
        btnCSVOutput.Enabled = True
        spd01.Cells(0, 0).Value = "No."

        txt01.Focus()
    End Sub

#Region " スプレッドクリック "

    Private Sub spd01_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellClick
        ' Grid column 1 goes to txt01 (the display order) and column 2 to txt02 (the name); column
        ' 3 holds the key that modify and delete read.
        Me.txt01.Value = DirectCast((spd01.Cells(e.Row, 1).Value), System.Object).ToString()
        Me.txt02.Value = DirectCast((spd01.Cells(e.Row, 2).Value), System.Object).ToString()
        Me.txt01.Focus()
    End Sub

#End Region

#Region " 都県番号入力 "

    Private Sub txt01_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt01.Verifing
        ' Counted in Shift_JIS bytes, where a full-width character takes two bytes: "12" is 2
        ' bytes and passes, while "１２" is 4 bytes and fails.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt01.Value) > 3 Then
            txt01.SetError(MessageProvider.Item("E0019", "3"))
            e.Cancel = True
        End If
    End Sub

#End Region

#Region " 都道府県入力 "

    Private Sub txt02_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt02.Verifing
        ' The 16-byte limit allows 8 full-width characters, or 16 half-width ones.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 16 Then
            'すべてIME全角
            txt02.SetError(MessageProvider.Item("E0019", "16"))
            e.Cancel = True
        End If
        ' Focus moves on only when the input is valid: to Add if a grid record is selected,
        ' otherwise to Clear.
        If e.Cancel = False Then
            If spd01.SelectedRecordIndex >= 0 Then
                btnAdd.Focus()
            Else
                btnClear.Focus()
            End If
        End If
        
    End Sub

#End Region

    ''' <summary>
    ''' 追加ボタンクリック時
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim dt As DataTable = New DataTable
        ' Removes error highlights left by an earlier attempt before verifying again.
        Body.ClearColor()

        ' 入力形式チェック
        If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            Exit Sub
        End If

        '存在チェック
        Dim dtcheck = New DataTable
        Using service As New SBE008Service
            ' Queries by display order and name; any returned row counts as a duplicate and blocks
            ' the insert with E0047.
            dtcheck = service.GetTodofukenList(Integer.Parse(txt01.Text), txt02.Text)
        End Using

        If dtcheck IsNot Nothing AndAlso dtcheck.Rows.Count > 0 Then
            txt01.SetError(MessageProvider.Item("E0047"))
            MessageProvider.Item("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        '確認メッセージ
        If MessageProvider.Item("Q0001").Show = DialogResult.Cancel Then
            Exit Sub
        End If

        ' The transaction starts only after the user confirms, so cancelling never leaves one
        ' open.
        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If

        Try
            CreateDataTable(dt)
            Using service As New SBE008Service
                service.insert(dt, Transaction)
            End Using
            Transaction.Commit()
            SetTodofukenList()
        Catch ex As Exception
            MessageProvider.Item("E9011", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 更新押下時
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        Body.ClearColor()

        ' An index of -1 means no grid row is selected.
        If (spd01.Rows.SelectedIndex = -1) Then
            Dim msg As NC.Fx.Utilities.Message.IMessage = Me.MessageProvider.Item("E0039")
            msg.Show()
            Exit Sub
        End If

        ' 入力形式チェック
        If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            Exit Sub
        End If

        '存在チェック
        Dim dtcheck As DataTable = New DataTable
        Using service As New SBE008Service
            ' Column 3 of the selected row is the key, and re-querying by it confirms the record
            ' still exists before it is updated.
            dtcheck = service.GetTodofukenList(Integer.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 3).Value.ToString))
        End Using

        ' The update is rejected whenever the selected ID no longer returns a row.
        If dtcheck Is Nothing OrElse dtcheck.Rows.Count <= 0 Then
            txt01.SetError(MessageProvider.Item("E0049"))
            MessageProvider.Item("E0049").Show()
            txt01.Focus()
            Exit Sub
        End If

        '確認メッセージ
        If MessageProvider.Item("Q0002").Show = DialogResult.Cancel Then
            Exit Sub
        End If

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If

        Try
            dtcheck.Rows(0).Item("表示順") = Integer.Parse(txt01.Text)
            dtcheck.Rows(0).Item("都道府県") = txt02.Text.Replace(" ", "").Replace("　", "")
            Using service As New SBE008Service
                service.update(dtcheck, Transaction)
            End Using
            Transaction.Commit()
            SetTodofukenList()
        Catch ex As Exception
            MessageProvider.Item("E9012", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 削除クリック時
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Body.ClearColor()
        If (spd01.Rows.SelectedIndex = -1) Then
            Dim msg As NC.Fx.Utilities.Message.IMessage = Me.MessageProvider.Item("E0048")
            msg.Show()
            Exit Sub
        End If

        '存在チェック
        Dim dtcheck As DataTable = New DataTable
        Using service As New SBE008Service
            dtcheck = service.GetTodofukenList(Integer.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 3).Value.ToString))
        End Using

        ' A missing record reports E0047, the same message Add uses for a duplicate.
        If dtcheck Is Nothing OrElse dtcheck.Rows.Count <= 0 Then
            txt01.SetError(MessageProvider.Item("E0047"))
            MessageProvider.Item("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        '確認メッセージ
        If MessageProvider.Item("Q0004").Show = DialogResult.Cancel Then
            Exit Sub
        End If

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If

        Try

            Using service As New SBE008Service
                ' The re-queried table is passed, so the delete acts on the rows the service
                ' returned for the selected key.
                service.delete(dtcheck, Transaction)
            End Using
            Transaction.Commit()
            SetTodofukenList()
            ' The text boxes are cleared only after a successful delete, because the record they
            ' showed no longer exists.
            Me.txt01.Text = String.Empty
            Me.txt02.Text = String.Empty
        Catch ex As Exception
            MessageProvider.Item("E9013", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try
    End Sub

#Region " データセット作成 "

    ''' <summary>
    ''' Builds a fresh table with four columns and one row for insertion. The key is set to 0 and
    ''' 書換禁止 to 0. txt01 is limited to 3 bytes, so at most 999, which fits the Int16 display-order
    ''' column.
    ''' </summary>
    Private Sub CreateDataTable(ByRef dt As DataTable)

        dt.Columns.Add("都県番号", GetType(Int16))
        dt.Columns.Add("都道府県", GetType(String))
        dt.Columns.Add("表示順", GetType(Int16))
        dt.Columns.Add("書換禁止", GetType(Int16))
        Dim row As DataRow

        row = dt.NewRow()
        row("都県番号") = 0
        row("都道府県") = txt02.Text.Replace(" ", "").Replace("　", "")
        row("表示順") = Integer.Parse(txt01.Text)
        row("書換禁止") = 0
        dt.Rows.Add(row)

    End Sub

#End Region

    ''' <summary>
    ''' クリアボタン押下時
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Redraw is suspended while the fields are cleared and the selection is removed, then
        ' restored before focus returns to txt01.
        spd01.AutoRedraw = False

        txt01.Value = String.Empty
        txt02.Value = String.Empty

        spd01.SelectOff()

        Body.ClearColor()

        spd01.AutoRedraw = True
        txt01.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub SBE008_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Buttons are matched to function keys by argument position; each Nothing leaves that
        ' key's slot without a button.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, btnCSVInput, btnCSVOutput, Nothing, btnClear, Nothing, Nothing, btnAdd, btnModify, btnDelete, btnClose)
    End Sub

#Region " EXCEL出力 "

    ''' <summary>
    ''' EXCEL読込処理
    ''' </summary>
    Private Sub btnCSVInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSVInput.Click

        Dim blnexcel As Boolean
        Using frm As New Excel_Import_Export
            frm.Mode = "0" '読込モード
            ' Import and export both receive the same cached table; the list is reloaded only when
            ' the dialog reports Result as True.
            frm.Importdt = Todoufukendt
            frm.Exportdt = Todoufukendt
            frm.TableNM = "Ｔ都道府県"
            frm.ShowDialog()
            blnexcel = frm.Result
        End Using
        If blnexcel = True Then
            SetTodofukenList()
        End If

    End Sub

    ''' <summary>
    ''' EXCEL出力処理
    ''' </summary>
    Private Sub btnCSVOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSVOutput.Click
        Dim dtex As DataTable = New DataTable
        ' Sorting a copy by 表示順 ascending leaves the cached table's row order untouched, and
        ' ToTable produces the rows in that sorted order.
        dtex = Todoufukendt.Copy
        Dim dvTodoufuken As DataView = dtex.DefaultView
        dvTodoufuken.Sort = "表示順 ASC"


        Dim blnexcel As Boolean
        Using frm As New Excel_Import_Export
            frm.Mode = "1" '出力モード
            frm.Importdt = dvTodoufuken.ToTable
            frm.Exportdt = dvTodoufuken.ToTable
            frm.TableNM = "Ｔ都道府県"
            frm.ShowDialog()
            blnexcel = frm.Result
        End Using

    End Sub


#End Region

#End Region

End Class
