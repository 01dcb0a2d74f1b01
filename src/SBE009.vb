' Maintains the list for one category chosen in cmb01, where each row has a display order (表示順), a
' name (ｎ回戦) and an English label (英語表記). Choosing a category runs Header_Verifing, which loads
' the rows through SBE009Service into the grid spd01 and into the nkaisendt field. Clicking a grid
' row copies it into the three text boxes. Add, Modify and Delete each validate, re-query the
' service, ask for confirmation, write inside the shared FxTransaction and then reload the list.
' The CSV buttons hand nkaisendt to the Excel import/export dialog.
Imports NC.Fx
Imports NC.Fx.Windows
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Imports NCCommonLib

Public Class SBE009
    Inherits AbsInputForm

    ''' <summary>
    ''' One transaction object is shared by the add, modify and delete handlers, and each handler
    ''' begins it and then commits or rolls it back.
    ''' </summary>
    Private Transaction As FxTransaction = New FxTransaction
    ''' <summary>
    ''' Holds a copy of the most recently loaded list, so both CSV dialogs see the data as of the
    ''' last SetNkaisenList call.
    ''' </summary>
    Private nkaisendt As New DataTable      ''/// EXCEL出力用データテーブル

    ''' <summary>
    ''' All buttons start disabled and the text boxes empty, so nothing can be written until a
    ''' category is chosen and a list is loaded.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        _helpPos = AppSettings.Instance.HelpPOS_SBE009
        '初期処理
        Me.Text = "第ｎ回戦・第ｎ試合の登録"
        Me.spd01.HorizontalScroll.Visible = False
        btnCSVOutput.Enabled = False
        btn_control(False)
        txt01.Text = String.Empty
        txt02.Text = String.Empty
        txt03.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Loads the rows for category code kbn and imports them into the grid's "nkaisenList" mapping.
    ''' On an empty result it clears the text boxes and enables CSV input, Add and Clear but not CSV
    ''' output, so the category can be filled by import or by Add. Modify and Delete keep their
    ''' earlier state in that case. A non-empty result enables the four edit buttons and both CSV
    ''' buttons.
    ''' </summary>
    Private Sub SetNkaisenList(ByVal kbn As String)
        Dim nkaisendt As DataTable
        Using dao As SBE009Service = New SBE009Service()
            nkaisendt = dao.GetnkaisenList(kbn)
        End Using
        ' DataTable.Copy gives the field its own table with the same schema and rows.
        Me.nkaisendt = nkaisendt.Copy()
        If nkaisendt Is Nothing = True Or nkaisendt.Rows.Count = 0 Then
            spd01.MappingProvider("nkaisenList").Import(nkaisendt)
            txt01.Text = String.Empty
            txt02.Text = String.Empty
            txt03.Text = String.Empty
            btnCSVOutput.Enabled = False
            btnCSVInput.Enabled = True
            btnAdd.Enabled = True
            btnClear.Enabled = True
            txt01.Focus()
            Exit Sub
        Else
            ' In this branch the row count is already known to be above zero, so all four buttons
            ' end up enabled.
            btnAdd.Enabled = (nkaisendt IsNot Nothing AndAlso nkaisendt.Rows.Count > 0)
            btnModify.Enabled = (nkaisendt IsNot Nothing AndAlso nkaisendt.Rows.Count > 0)
            btnDelete.Enabled = (nkaisendt IsNot Nothing AndAlso nkaisendt.Rows.Count > 0)
            btnClear.Enabled = (nkaisendt IsNot Nothing AndAlso nkaisendt.Rows.Count > 0)
        End If

        spd01.MappingProvider("nkaisenList").Import(nkaisendt)
        btnCSVInput.Enabled = True
        btnCSVOutput.Enabled = True
        txt01.Focus()
    End Sub


    ''' <summary>
    ''' Grid columns 1, 2 and 5 fill txt01, txt02 and txt03. Column 3 is not copied here; Modify and
    ''' Delete read it as the lookup key.
    ''' </summary>
    Private Sub spd01_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellClick
        'スプレッドのクリック時に選択行をテキストに設定する。
        txt01.Value = spd01.Cells(e.Row, 1).Value.ToString()
        txt02.Value = spd01.Cells(e.Row, 2).Value.ToString()
        txt03.Value = spd01.Cells(e.Row, 5).Value.ToString()
        txt01.Focus()
    End Sub

    Private Sub txt01_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt01.Verifing
        ' Shift_JIS counts half-width characters as 1 byte and full-width as 2. So "123" (3 bytes)
        ' passes, while "１２" (4 bytes) is rejected with E0019, which receives the limit "3".
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt01.Value) > 3 Then
            txt01.SetError(MessageProvider("E0019", "3"))
            e.Cancel = True
        End If
    End Sub

    Private Sub txt02_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt02.Verifing
        ' The same byte rule with a limit of 16, so at most 8 full-width characters.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 16 Then
            txt02.SetError(MessageProvider("E0019", "16"))
            e.Cancel = True
        End If
    End Sub
    Private Sub txt03_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt03.Verifing
        ' The limit is 20 bytes. Only when this check passes does focus jump to Add if a grid row
        ' is selected, otherwise to Clear.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt03.Value) > 20 Then
            txt03.SetError(MessageProvider("E0019", "20"))
            e.Cancel = True
        End If
        If e.Cancel = False Then
            If spd01.SelectedRecordIndex >= 0 Then
                btnAdd.Focus()
            Else
                btnClear.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates, refuses a duplicate, confirms, inserts one row in a transaction and reloads the
    ''' grid.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles btnAdd.Click
        Dim ret As Integer
        Dim dt As DataTable = New DataTable()
        Dim dtAdd As DataTable

        ' ClearColor resets earlier error highlighting before Verify runs the field checks,
        ' including the Verifing handlers above.
        Body.ClearColor()
        If Body.Verify = False Then
            Exit Sub
        End If

        dtAdd = New DataTable()
        Using dao As SBE009Service = New SBE009Service()
            ' Looks for an existing row with the same display order, name and category code; any
            ' match stops the add with E0047.
            dtAdd = dao.GetnkaisenList(Integer.Parse(txt01.Value), _
                                       txt02.Text, cmb01.SelectedItem.ToString.Substring(0, 1))
        End Using

        If dtAdd IsNot Nothing AndAlso dtAdd.Rows.Count > 0 Then
            txt01.SetError(MessageProvider("E0047"))
            MessageProvider("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        ' Cancelling here returns before any transaction has started.
        If MessageProvider("Q0001").Show() = DialogResult.Cancel Then
            Exit Sub
        End If

        ' The transaction begins only after every check and the confirmation, so none of the early
        ' exits leave a transaction open.
        If Not Transaction Is Nothing Then
            'トランザクションスタート
            Transaction.BeginTransaction()
        End If

        Try
            ' Builds the single row to insert from the current text boxes and category.
            CreateDataTable(dt)
            Using dao As SBE009Service = New SBE009Service()
                'INSERT文の実行
                dao.insert(dt, Transaction)
            End Using
            Transaction.Commit()
            ' Reloading after commit makes both the grid and nkaisendt include the new row.
            SetNkaisenList(cmb01.SelectedItem.ToString.Substring(0, 1))
        Catch ex As Exception
            ' On failure the error text is shown with E9011 and the work is rolled back; the grid
            ' is not reloaded.
            MessageProvider("E9011", ex.Message).Show()
            If Not Transaction Is Nothing Then
                'トランザクションロールバック
                Transaction.Rollback()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Requires a selected grid row (E0039 otherwise), then re-reads that record and overwrites its
    ''' editable fields with the text box values.
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnModify.Click

        Dim ret As Integer
        Dim dt As DataTable
        Body.ClearColor()
        If spd01.Rows.SelectedIndex = -1 Then
            MessageProvider("E0039").Show()
            Exit Sub
        End If
        If Body.Verify = False Then
            Exit Sub
        End If
        dt = New DataTable
        Using dao As SBE009Service = New SBE009Service()
            ' The key comes from column 3 of the selected row, not from the text boxes, so the
            ' edit can change the display order and the name.
            dt = dao.GetnkaisenList(Integer.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 3).Value.ToString), _
                                    cmb01.SelectedItem.ToString.Substring(0, 1))
        End Using
        If dt Is Nothing = False AndAlso dt.Rows.Count > 0 Then
        Else
            ' If the record is no longer found, E0047 is shown and nothing is written.
            txt01.SetError(MessageProvider("E0047"))
            MessageProvider("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        If MessageProvider("Q0002").Show() = DialogResult.Cancel Then
            Exit Sub
        End If

        If Not Transaction Is Nothing Then
            'トランザクションスタート
            Transaction.BeginTransaction()
        End If

        Try
            ' Only row 0 is changed, and any other columns of the fetched row are kept as read.
            dt.Rows(0).Item("表示順") = Integer.Parse(txt01.Text)
            dt.Rows(0).Item("ｎ回戦") = txt02.Text
            dt.Rows(0).Item("英語表記") = txt03.Text
            dt.Rows(0).Item("区分") = cmb01.SelectedItem.ToString.Substring(0, 1)
            Using dao As SBE009Service = New SBE009Service()
                'Update文の実行
                dao.update(dt, Transaction)
            End Using
            Transaction.Commit()
            SetNkaisenList(cmb01.SelectedItem.ToString.Substring(0, 1))
        Catch ex As Exception
            MessageProvider("E9012", ex.Message).Show()
            If Not Transaction Is Nothing Then
                'トランザクションロールバック
                Transaction.Rollback()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same selection check (E0048) and re-read as Modify, confirms with Q0004, and then
    ''' deletes the fetched rows.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnDelete.Click
        Dim ret As Integer
        Dim dt As DataTable
        Body.ClearColor()
        If spd01.Rows.SelectedIndex = -1 Then
            MessageProvider("E0048").Show()
            Exit Sub
        End If
        dt = New DataTable
        Using dao As SBE009Service = New SBE009Service()
            dt = dao.GetnkaisenList(Integer.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 3).Value.ToString), _
                                    cmb01.SelectedItem.ToString.Substring(0, 1))
        End Using
        If dt Is Nothing = False AndAlso dt.Rows.Count > 0 Then
        Else
            txt01.SetError(MessageProvider("E0047"))
            MessageProvider("E0047").Show()
            txt01.Focus()
            Exit Sub
        End If

        If MessageProvider("Q0004").Show() = DialogResult.Cancel Then
            Exit Sub
        End If
        If Not Transaction Is Nothing Then
            'トランザクションスタート
            Transaction.BeginTransaction()
        End If
        Try
            Using dao As SBE009Service = New SBE009Service()
                'Delete文の実行
                dao.delete(dt, Transaction)
            End Using
            Transaction.Commit()
            SetNkaisenList(cmb01.SelectedItem.ToString.Substring(0, 1))
            ' The reload's non-empty path leaves the text boxes untouched, so they are cleared
            ' here after a successful delete.
            txt01.Text = String.Empty
            txt02.Text = String.Empty
            txt03.Text = String.Empty
        Catch ex As Exception
            MessageProvider("E9013", ex.Message).Show()
            If Not Transaction Is Nothing Then
                'トランザクションロールバック
                Transaction.Rollback()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds five columns to the given table, which must not already contain them or Columns.Add
    ''' throws. Then it appends one row built from the form. The Int16 columns hold txt01's parsed
    ''' number; the 3-byte limit caps it at 999, which is well within 32767.
    ''' </summary>
    Private Sub CreateDataTable(ByRef dt As DataTable)
        'データテーブルのスキーマ定義
        dt.Columns.Add("ｎ回番号", GetType(Int16))
        dt.Columns.Add("ｎ回戦", GetType(String))
        dt.Columns.Add("英語表記", GetType(String))
        dt.Columns.Add("表示順", GetType(Int16))
        dt.Columns.Add("区分", GetType(String))
        Dim dr As DataRow = dt.NewRow
        dr("ｎ回番号") = 0
        dr("ｎ回戦") = txt02.Text
        dr("英語表記") = txt03.Text
        dr("表示順") = Integer.Parse(Me.txt01.Text)
        dr("区分") = cmb01.SelectedItem.ToString.Substring(0, 1)
        dt.Rows.Add(dr)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnClear.Click
        ' Redraw is suspended while the grid is emptied and resumed afterwards.
        spd01.AutoRedraw = False
        ' All buttons stay disabled until the next category selection loads a list again.
        btn_control(False)
        Dim dt As New DataTable
        Me.cmb01.SelectedIndex = -1
        txt01.Value = String.Empty
        txt02.Value = String.Empty
        txt03.Value = String.Empty
        spd01.SelectOff()
        ' Importing an empty table clears the grid rows; nkaisendt itself still holds the last
        ' loaded list.
        spd01.MappingProvider("nkaisenList").Import(dt)
        spd01.AutoRedraw = True
        ' Returns to the first body, the counterpart of Bodys.MoveNext in
        ' cmb01_SelectedIndexChanged.
        Me.Bodys.MoveFirst()
        Body.ClearColor()
        Me.cmb01.Focus()
    End Sub

    Private Sub btn_control(ByVal _enabled As Boolean)
        btnAdd.Enabled = _enabled
        btnModify.Enabled = _enabled
        btnDelete.Enabled = _enabled
        btnClear.Enabled = _enabled
        btnCSVInput.Enabled = _enabled
        btnCSVOutput.Enabled = _enabled
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnClose.Click
        ' The close button is routed through ToolStripMenuItem_Click with the form's Type as the
        ' sender.
        Call ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    ''' <summary>
    ''' Opens the dialog in mode "0" with the category's first character, and reloads the list only
    ''' when the dialog's Result is True.
    ''' </summary>
    Private Sub btnCSVInput_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles btnCSVInput.Click
        Dim blRet As Boolean
        ' 外部ファイル入力画面表示
        Using Form As New Excel_Import_Export_nkaisen
            ' 入力パラメータ設定
            Form.Mode = "0"
            Form.txtnkaisen.Text = NCCommon.Left(cmb01.Value.ToString, 1)
            Form.Importdt = nkaisendt
            Form.Exportdt = nkaisendt
            Form.TableNM = "Ｔｎ回戦"
            Form.ShowDialog()
            ' 戻り値取得
            blRet = Form.Result
        End Using

        If blRet = True Then
            ''//編集画面Display
            SetNkaisenList(cmb01.SelectedItem.ToString.Substring(0, 1))
        End If
    End Sub

    Private Sub btnCSVOutput_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles btnCSVOutput.Click
        Dim blRet As Boolean
        '対象選抜に応じてExcelフォームを呼ぶ
        If cmb01.SelectedItem.ToString.Substring(0, 1) = "0" Then
            Using Form As New Excel_Import_Export_nkaisen
                Form.Mode = "1"
                Form.txtnkaisen.Text = NCCommon.Left(cmb01.Value.ToString, 1)
                Form.Importdt = nkaisendt
                Form.Exportdt = nkaisendt
                Form.TableNM = "Ｔｎ回戦"
                Form.ShowDialog()
                ' 戻り値取得
                blRet = Form.Result
            End Using
        Else
            Using Form As New Excel_Import_Export_nkaisen
                Form.Mode = "1"
                Form.txtnkaisen.Text = NCCommon.Left(cmb01.Value.ToString, 1)
                Form.Importdt = nkaisendt
                Form.Exportdt = nkaisendt
                Form.TableNM = "Ｔｎ回戦"
                Form.txt01.Text = "Ｔｎ試合.xls"
                Form.ShowDialog()
                blRet = Form.Result
            End Using
        End If
    End Sub

    Private Sub SBE009_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Buttons are passed by position; Nothing fills the slots that have no button on this
        ' form.
        NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, btnCSVInput, btnCSVOutput, Nothing, btnClear, Nothing, Nothing, _
                                        btnAdd, btnModify, btnDelete, btnClose)
    End Sub

    Private Sub cmb01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb01.SelectedIndexChanged
        ' Runs only while the combo is enabled. It moves to the next body, then calls
        ' Header.VerifyNoValidation; Header_Verifing is the handler that loads the list.
        If cmb01.Enabled = True Then
            Bodys.MoveNext()
            Header.VerifyNoValidation()
        End If
    End Sub

    Private Sub cmb01_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb01.Verifing
        ' An empty selection fails verification with E0063.
        If cmb01.SelectedIndex = -1 Then
            cmb01.SetError(MessageProvider("E0063"))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Enables pnl02, loads the list for the selected code, and sets lbl02 for code "0" or "1". Any
    ''' other code leaves the label as it was. The text boxes are cleared after loading.
    ''' </summary>
    Private Sub Header_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Header.Verifing
        pnl02.Enabled = True
        SetNkaisenList(cmb01.SelectedItem.ToString.Substring(0, 1))
        Select Case cmb01.SelectedItem.ToString.Substring(0, 1)
            Case "0"
                lbl02.Text = "第ｎ回戦"
            Case "1"
                lbl02.Text = "第ｎ試合"
        End Select
        txt01.Value = String.Empty
        txt02.Value = String.Empty
        txt03.Value = String.Empty
    End Sub

    ''' <summary>
    ''' Required fields and the grid's unfocused selection colour take their colour names from
    ''' AppSettings.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        DirectCast(cmb01, NC.Fx.Windows.Forms.FxComboBox).BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        DirectCast(txt01, NC.Fx.Windows.Forms.FxTextBox).BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        DirectCast(txt02, NC.Fx.Windows.Forms.FxTextBox).BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        DirectCast(txt03, NC.Fx.Windows.Forms.FxTextBox).BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        spd01.NofocuseSelectBackColor = System.Drawing.Color.FromName(AppSettings.Instance.SpreadSelectedColor)
    End Sub

End Class
