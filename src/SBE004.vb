''' <summary>
''' Maintains teams through SBE004Service. It loads the prefecture list into cmb01 and the team list
''' into the spd01 grid, and copies a clicked grid row into the input fields. Add, update and delete
''' each run inside the shared Transaction. Update and delete first build a before/after history
''' table from the stored record with CreateHistoryData. The team number change or the deletion is
''' then applied to the related data in the same transaction. After a successful commit, SetTeamList
''' reloads the grid and sets which buttons work on an existing team; other buttons open the player
''' form, print, and run the Excel import/export dialog.
''' </summary>
Public Class SBE004
#Region "フィールド"

    ''' <summary>
    ''' One transaction object is shared by add, update and delete, and each handler begins, commits
    ''' or rolls it back around its own service calls.
    ''' </summary>
    Dim Transaction As New FxTransaction

    ''' <summary>
    ''' After a save, this value is compared with the exact string "True", so only that spelling
    ''' clears the inputs; OnLoad replaces an empty value with "FALSE".
    ''' </summary>
    Private _Header_Clear As String = AppSettings.Instance.Header_Clear

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Team number and team name are shown as required by giving them the background color
        ' named in the settings.
        txt01.BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        txt02.BackColor = System.Drawing.Color.FromName(AppSettings.Instance.RequiredFieldBackColor)
        spd01.NofocuseSelectBackColor = System.Drawing.Color.FromName(AppSettings.Instance.SpreadSelectedColor)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        ' The base load runs first, so the base form's own setup is done before the combo and the
        ' grid are filled.
        MyBase.OnLoad(e)

        '画面のオープンタイトル設定
        Me.Text = "チーム・選手の登録"

        spd01.HorizontalScroll.Visible = False

        '都道府県データセット
        Dim dtTodoufuken As DataTable
        Using svc As New SBE004Service
            dtTodoufuken = svc.GetTodofukenList()
        End Using
        ' The display and value members both use the 都道府県 column, so the value saved from
        ' cmb01.Text is the same text the user sees.
        With Me.cmb01
            .DisplayMember = "都道府県"
            .ValueMember = "都道府県"
            .DataSource = dtTodoufuken
            ' Setting the index to -1 after binding clears the automatic selection of the first
            ' prefecture.
            .SelectedIndex = -1
        End With

        'チームリストの初期取得
        SetTeamList()

        If String.IsNullOrEmpty(_Header_Clear) Then
            _Header_Clear = "FALSE"
        End If

    End Sub

#End Region

#Region "メソッド"
    ''' <summary>
    ''' チーム一覧の取得
    ''' </summary>
    Private Sub SetTeamList()

        Dim dt As DataTable
        Using svc As New SBE004Service
            dt = svc.GetTeamList()
        End Using

        ' Modify, delete, player registration, print and export need at least one team; a Nothing
        ' result counts as an empty list.
        btnModify.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btnDelete.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btn01.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btnPrint.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0
        btnCSVOutput.Enabled = dt IsNot Nothing AndAlso dt.Rows.Count > 0

        ' Importing through the "TeamList" mapping refills the grid that the click, modify, delete
        ' and player handlers read by column position.
        spd01.MappingProvider("TeamList").Import(dt)

        txt01.Focus()

    End Sub

    Private Sub spd01_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) _
                Handles spd01.CellClick
        ' Columns: 1 team number, 2 team name, 3 prefecture, 4 English name, 5 hidden ID.
        txt01.Value = spd01.Cells(e.Row, 1).Value.ToString
        txt02.Value = spd01.Cells(e.Row, 2).Value.ToString
        cmb01.Text = spd01.Cells(e.Row, 3).Value.ToString
        txt03.Value = spd01.Cells(e.Row, 4).Value.ToString
        txt01.Focus()

    End Sub

    Private Sub txt01_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txt01.Verifing
        If String.IsNullOrEmpty(txt01.Value) Then
            txt01.SetError(Me.MessageProvider("E0006", "チーム番号"))
            e.Cancel = True
            Return
        End If

        ' Team numbers are stored as Int16, so 1 to 3 digits are accepted.
        Dim teamNo As Integer
        ' Only whole numbers from 1 to 999 pass, and anything that doesn't parse is rejected with
        ' the same message.
        If Not Integer.TryParse(txt01.Value, teamNo) OrElse teamNo < 1 OrElse teamNo > 999 Then
            txt01.SetError(Me.MessageProvider("E0008"))
            e.Cancel = True
            Return
        End If
        ' The parsed number is written back, so "007" becomes "7" before the duplicate check and
        ' the save parse it.
        txt01.Value = teamNo.ToString
    End Sub

    Private Sub txt02_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txt02.Verifing
        ' There is no Return here, so the byte check below still runs; an empty value has a byte
        ' count of 0, so only the required error is set.
        If String.IsNullOrEmpty(txt02.Value) Then
            txt02.SetError(Me.MessageProvider("E0006", "チーム名"))
            e.Cancel = True
        End If

        ' The limit counts Shift_JIS bytes, so 60 bytes allows 30 full-width characters.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(txt02.Value) > 60 Then
            txt02.SetError(Me.MessageProvider("E0019", "60"))
            e.Cancel = True
        End If
    End Sub

    Private Sub txt03_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txt03.Verifing
        ' txt03 may be empty; only its length is limited.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(txt03.Value) > 60 Then
            txt03.SetError(Me.MessageProvider("E0019", "60"))
            e.Cancel = True
        End If
    End Sub

    Private Sub cmb01_Verifing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles cmb01.Verifing
        ' The limit applies to the combo text, which may be typed in rather than picked from the
        ' list.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb01.Text) > 16 Then
            cmb01.SetError(Me.MessageProvider("E0019", "16"))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 追加ボタンクリック
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Me.Body.ClearColor()
        ' Earlier error coloring is cleared first, and nothing is read or saved when validation
        ' fails.
        If Not Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        'チーム番号重複チェック
        Dim dt As DataTable
        Using svc As New SBE004Service
            ' Integer.Parse depends on txt01 having passed the 1 to 999 check during Verify; any
            ' returned row means the number is taken.
            dt = svc.GetTeamList(Integer.Parse(txt01.Value))
        End Using
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            Me.txt01.SetError(Me.MessageProvider("E0047"))
            Me.MessageProvider("E0047").Show()
            Me.txt01.Focus()
            Exit Sub
        End If

        ' The user confirms before the transaction begins, so cancelling leaves no transaction
        ' open.
        If Me.MessageProvider("Q0001").Show() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE004Service
                svc.insert(Integer.Parse(txt01.Value), txt02.Value, cmb01.Text, Transaction, txt03.Value)
            End Using

            Me.Cursor = Cursors.Default
            Transaction.Commit()

            ' The grid is reloaded after every save, but the inputs are cleared only when the
            ' setting is "True"; otherwise they keep the saved values.
            SetTeamList()
            If _Header_Clear = "True" Then
                Call dataInit()
            End If
            txt01.Focus()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9011", ex.Message).Show()
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try

    End Sub

    ''' <summary>
    ''' 更新ボタンクリック
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        Me.Body.ClearColor()

        ' A selection is required because the stored team number comes from the selected grid row,
        ' not from txt01.
        If spd01.Rows.SelectedIndex = -1 Then
            Me.MessageProvider("E0039").Show()
            Exit Sub
        End If

        If Not Me.Body.Verify(FxBodyMoveEventArgs.Empty) Then
            Exit Sub
        End If

        ' The old number is the key of the row to update. For example, selecting team 5 and typing
        ' 12 renumbers team 5 to 12.
        Dim oldTeamNo As Integer = Integer.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString)
        Dim oldTeamNm As String = spd01.Cells(spd01.Rows.SelectedIndex, 2).Value.ToString
        Dim newTeamNo As Integer = Integer.Parse(txt01.Value)

        'チーム番号重複チェック（選択中のチーム自身は除く）
        If newTeamNo <> oldTeamNo Then
            Dim dt As DataTable
            Using svc As New SBE004Service
                dt = svc.GetTeamList(newTeamNo)
            End Using
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                Me.txt01.SetError(Me.MessageProvider("E0047"))
                Me.MessageProvider("E0047").Show()
                Me.txt01.Focus()
                Exit Sub
            End If
        End If

        If Me.MessageProvider("Q0002").Show() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE004Service
                ' チーム更新履歴（チーム番号かチーム名が変わったときだけ）
                If newTeamNo <> oldTeamNo OrElse txt02.Value <> oldTeamNm Then
                    ' This runs before svc.update, so the 前 columns still hold the stored values.
                    Dim dtHis As DataTable = CreateHistoryData(svc, oldTeamNo, True)
                    If dtHis IsNot Nothing AndAlso dtHis.Rows.Count > 0 Then
                        svc.insertHis("1", "チーム", dtHis, Transaction)
                    End If
                End If

                ' The row is located by oldTeamNo and receives the new number together with the
                ' other inputs.
                svc.update(oldTeamNo, newTeamNo, txt02.Value, cmb01.Text, Transaction, txt03.Value)

                ' 変更されたチーム番号を関連データへ反映
                If newTeamNo <> oldTeamNo Then
                    ' The renumbering is carried into each related table inside the same
                    ' transaction, so a failure rolls back both the team change and these changes.
                    svc.UpdatePlayer(oldTeamNo, newTeamNo, Transaction)
                    svc.UpdateGameInfo(oldTeamNo, newTeamNo, Transaction)
                    svc.UpdateBattingOrderList(oldTeamNo, newTeamNo, Transaction)
                    svc.UpdatePlayerResults(oldTeamNo, newTeamNo, Transaction)
                    svc.UpdateSokuho(oldTeamNo, newTeamNo, Transaction)
                End If
            End Using

            Me.Cursor = Cursors.Default
            Transaction.Commit()

            SetTeamList()
            If _Header_Clear = "True" Then
                Call dataInit()
            End If
            txt01.Focus()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9012", ex.Message).Show()
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try

    End Sub

    ''' <summary>
    ''' 通算成績履歴用のデータ（前/後）を作成する
    ''' </summary>
    ''' <param name="isUpdate">True: 後項目に入力値をセット, False(削除): 後項目は空</param>
    Private Function CreateHistoryData(ByVal svc As SBE004Service, ByVal oldTeamNo As Integer, ByVal isUpdate As Boolean) As DataTable

        ' All records are fetched and then filtered to one team; ToTable returns a new table, so
        ' the column renaming below does not change svc's table.
        Dim dt As DataTable = svc.GetRecord()
        Dim dv As DataView = dt.DefaultView
        dv.RowFilter = "チーム番号 = " & oldTeamNo.ToString
        dt = dv.ToTable()
        ' When no stored row matches, an empty table is returned and the callers skip insertHis.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return dt
        End If

        ' The last index is fixed before columns are added, so only the original columns are
        ' visited. Columns チーム番号 and チーム名 become 前チーム番号, 前チーム名, 後チーム番号 and 後チーム名.
        Dim lastColumn As Integer = dt.Columns.Count - 1
        For col As Integer = 0 To lastColumn
            Dim columnNm As String = dt.Columns(col).ColumnName
            dt.Columns(col).ColumnName = "前" & columnNm
            dt.Columns.Add("後" & columnNm)
        Next
        ' For a delete, the 後 columns are left empty and only the before values are recorded.
        If isUpdate Then
            For rowNo As Integer = 0 To dt.Rows.Count - 1
                For col As Integer = 0 To lastColumn
                    ' Dropping the first character strips the 前 prefix and recovers the original
                    ' column name.
                    Dim columnNm As String = dt.Columns(col).ColumnName.Substring(1)
                    Select Case columnNm
                        Case "チーム番号"
                            dt.Rows(rowNo)("後チーム番号") = txt01.Value
                        Case "チーム名"
                            dt.Rows(rowNo)("後チーム名") = txt02.Value
                        Case Else
                            dt.Rows(rowNo)("後" & columnNm) = dt.Rows(rowNo)("前" & columnNm).ToString
                    End Select
                Next
            Next
        End If

        ' The loop runs backward because RemoveAt shifts the indexes of later columns, and both
        ' 先攻後攻 columns are left out of the history.
        For col As Integer = dt.Columns.Count - 1 To 0 Step -1
            If dt.Columns(col).ColumnName = "前先攻後攻" OrElse dt.Columns(col).ColumnName = "後先攻後攻" Then
                dt.Columns.RemoveAt(col)
            End If
        Next

        Return dt
    End Function

    ''' <summary>
    ''' 削除ボタンクリック
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Me.Body.ClearColor()

        If spd01.Rows.SelectedIndex = -1 Then
            Me.MessageProvider("E0048").Show()
            Exit Sub
        End If

        ' The team to delete comes from the grid row, so editing txt01 does not change which team
        ' is deleted.
        Dim teamNo As Integer = Integer.Parse(spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString)

        '関連データの存在チェック
        Dim strExistsTable As String = String.Empty
        Using svc As New SBE004Service
            If HasRows(svc.GetPlayerList(teamNo)) Then
                strExistsTable += "削除対象となっているチームの選手データが存在します。" & vbCrLf
            End If
            If HasRows(svc.GetGameInfo(teamNo)) Then
                strExistsTable += "削除対象となっているチームの試合情報データが存在します。" & vbCrLf
            End If
            If HasRows(svc.GetBattingOrderList(teamNo)) Then
                strExistsTable += "削除対象となっているチームの打順表データが存在します。" & vbCrLf
            End If
            If HasRows(svc.GetPlayerResult(teamNo)) Then
                strExistsTable += "削除対象となっているチームの記録データが存在します。" & vbCrLf
            End If
            If HasRows(svc.GetSokuhoData(teamNo)) Then
                strExistsTable += "削除対象となっているチームの速報データが存在します。" & vbCrLf
            End If
        End Using
        ' When related data exists, the confirmation lists each kind found; in both cases,
        ' confirming deletes that related data too.
        If Not String.IsNullOrEmpty(strExistsTable) Then
            If Me.MessageProvider.Item("Q0016", strExistsTable + "削除").Show() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Else
            If Me.MessageProvider("Q0004").Show() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If

        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE004Service
                Dim dtHis As DataTable = CreateHistoryData(svc, teamNo, False)
                If dtHis IsNot Nothing AndAlso dtHis.Rows.Count > 0 Then
                    ' The kind is "9" here and "1" in btnModify, and the 後 columns are empty.
                    svc.insertHis("9", "チーム", dtHis, Transaction)
                End If

                ' Dependent data is deleted first and the team row last, all in one transaction.
                svc.deleteSokuho(teamNo, Transaction)
                svc.deletePlayerResult(teamNo, Transaction)
                svc.deleteBattingOrderList(teamNo, Transaction)
                svc.deleteGameInfo(teamNo, Transaction)
                svc.deletePlayer(teamNo, Transaction)
                svc.delete(teamNo, Transaction)
            End Using

            Me.Cursor = Cursors.Default
            Transaction.Commit()

            SetTeamList()
            ' Inputs are always cleared after a delete, whatever the setting, because the selected
            ' team no longer exists.
            Call dataInit()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9013", ex.Message).Show()
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try

    End Sub

    Private Function HasRows(ByVal dt As DataTable) As Boolean
        ' A Nothing table counts as having no rows.
        Return dt IsNot Nothing AndAlso dt.Rows.Count > 0
    End Function

    ''' <summary>
    ''' 選手の登録ボタンクリック
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click
        If spd01.Rows.SelectedIndex = -1 Then
            Me.MessageProvider("E0039").Show()
            Exit Sub
        End If

        ' The player form receives the selected team's number and name as text, and Using disposes
        ' it after the modal dialog closes.
        Using form As New SBE005(spd01.Cells(spd01.Rows.SelectedIndex, 1).Value.ToString, _
                                 spd01.Cells(spd01.Rows.SelectedIndex, 2).Value.ToString)
            form.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' クリアボタンクリック
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        dataInit()
    End Sub

    ''' <summary>
    ''' 入力項目と選択状態を初期化する
    ''' </summary>
    Private Sub dataInit()

        ' Redraw is suspended while fields and selection are reset, then turned back on.
        Me.spd01.AutoRedraw = False
        txt01.Value = String.Empty
        txt02.Value = String.Empty
        txt03.Value = String.Empty
        cmb01.SelectedIndex = -1
        ' Both the index and the text are reset because the combo text may have been typed in.
        cmb01.Text = String.Empty
        Me.Body.ClearColor()
        ' Clearing the grid selection means Modify, Delete and player registration ask for a new
        ' selection.
        spd01.SelectOff()
        Me.spd01.AutoRedraw = True

        txt01.Focus()

    End Sub

    ''' <summary>
    ''' 終了ボタンクリック
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 印刷ボタンクリック（チーム一覧表：チーム番号順）
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Using service As New SBR004Service
            service.PrintReport("0")
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCSVInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSVInput.Click
        If ShowExcelDialog("0") Then
            ' The grid is reloaded only when the dialog reports success.
            SetTeamList()
        End If
    End Sub

    Private Sub btnCSVOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCSVOutput.Click
        ShowExcelDialog("1")
    End Sub

    ''' <summary>
    ''' チーム・選手のExcel読込("0")／出力("1")画面を開く
    ''' </summary>
    Private Function ShowExcelDialog(ByVal mode As String) As Boolean
        Dim dt As DataTable
        Using svc As New SBE004Service
            ' The full team list is given to the dialog as both its import and its export data.
            dt = svc.GetTeamList_All()
        End Using

        Using excel_dlg As New Excel_Import_Export_team_player
            excel_dlg.Mode = mode
            ' The current team number and name are copied into the dialog's own fields.
            excel_dlg.txtTeamNo.Text = txt01.Value
            excel_dlg.txtTeamNM.Text = txt02.Value
            excel_dlg.Importdt = dt
            excel_dlg.Exportdt = dt
            excel_dlg.TableNM = "チーム"
            excel_dlg.ShowDialog()

            ' The result is read before the dialog is disposed when Using ends.
            Return excel_dlg.Result
        End Using
    End Function

    Private Sub SBE004_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 print, F3 import, F4 export, F5 players, F6 clear, F9 add, F10 update, F11 delete, F12 close.
        NCCommon.functionKey_ButtonClick(e, Me.btnPrint, Nothing, Me.btnCSVInput, Me.btnCSVOutput, Me.btn01, Me.btnClear, Nothing, Nothing, Me.btnAdd, Me.btnModify, Me.btnDelete, Me.btnClose)
    End Sub

#End Region

End Class
