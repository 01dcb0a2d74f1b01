' Saves a game record and its score grid, then opens the game's follow-up screen from this input
' form. The click handler first checks the scores, the team number and the grid. In Create mode it
' always inserts. In Modify mode it updates only when the form or the first two score rows differ
' from the snapshots in _FormDt and _ScoreDT. Both paths run the service call inside Transaction
' and, on success, refresh the game list. The handler then reloads the game by the number in
' txt01, opens SBE020 modally, and after a first insert switches the form into Modify mode.
Imports NC.Fx.Data.FxTransaction
Imports NC.Fx.Data.Utilities
Imports NC.Fx.Windows.Forms.FxMappingProvider
Imports NC.Fx.Windows.Forms
Imports NCCommonLib
Imports NC.Fx.Windows.Forms.FxSpread
Partial Public Class SBE006
    Inherits NCCommonLib.AbsInputForm

    'トランザクション

#Region "ボタンイベント"
    Private Sub FxButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxButton1.Click

        '対戦及びスコア入力チェック
        If Not ScoreCheck() Then
            Me.MessageProvider.GetMessage("E0036", "数値, X, x のいずれかを入力してください。").Show()
            Exit Sub
        End If

        ' Each of these three checks ends the click before anything is exported or saved.
        If CheckMyTeamNo() = False Then
            Return
        End If
        If spd02.Verify(True) = False Then Exit Sub

        ' A CrudMode other than Create or Modify skips saving and goes straight to reloading the
        ' game and opening the dialog.
        Select Case Me.CrudMode
            Case FxForm.CrudModeArgs.Create
                '新規の場合実行可能

                If Me.MessageProvider.GetMessage("Q0015", "試合情報を登録して、" & FxButton1.Text & "画面を開きます。").Show() = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
                '新規の場合実行可能
                Body.ClearColor()
                If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
                    Exit Sub
                End If

                Dim formdt As New DataTable
                Dim scoredt As New DataTable

                formdt = MappingProvider("Form").ExportDataTable
                ' Rebuilds the 8-character yyyyMMdd value as yyyy/MM/dd from characters 1–4, 5–6
                ' and 7–8; a shorter value makes Substring throw here, outside the Try.
                formdt.Rows(0)("試合日") = formdt.Rows(0)("試合日").ToString.Substring(0, 4) & "/" & formdt.Rows(0)("試合日").ToString.Substring(4, 2) & "/" & formdt.Rows(0)("試合日").ToString.Substring(6, 2)

                '勝敗の設定
                Dim sHai1 As String = String.Empty
                Dim sHai2 As String = String.Empty
                ' SetShohai fills the two result strings by reference. The columns are added after
                ' the export, so only the exported copy passed to the service carries them.
                SetShohai(sHai1, sHai2)
                formdt.Columns.Add("先攻勝ち")
                formdt.Columns.Add("後攻勝ち")
                formdt.Rows(0)("先攻勝ち") = sHai1
                formdt.Rows(0)("後攻勝ち") = sHai2

                scoredt = spd02.MappingProvider("Score").ExportDataTable

                ' A transaction is begun only when Transaction exists; the rollback below is
                ' guarded the same way.
                If Transaction Is Nothing = False Then
                    Transaction.BeginTransaction()
                End If
                Me.Cursor = Cursors.WaitCursor
                Try
                    Using service As New SBE006Service
                        service.insert(formdt.Rows(0), scoredt, Transaction)
                    End Using
                    Me.Cursor = Cursors.Default
                    Transaction.Commit()

                    ' The game list is refreshed only after the commit, so it shows the stored
                    ' data.
                    SetGameInfoList()
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    Me.MessageProvider.GetMessage("E9011", ex.Message).Show()
                    If Transaction Is Nothing = False Then
                        Transaction.Rollback()
                    End If
                    ' Returning on failure keeps SBE020 from opening for a game that was not
                    ' saved.
                    Return
                End Try

            Case FxForm.CrudModeArgs.Modify
                Dim DelFlg As Boolean = True
                Dim formdt As DataTable = MappingProvider("Form").ExportDataTable 'FormDT
                Dim scoredt As DataTable = spd02.MappingProvider("Score").ExportDataTable

                ' Compares each column as a string with the snapshot taken at load. DelFlg stays
                ' True only when nothing changed; in that case no confirmation or update happens
                ' and the flow goes straight to the dialog.
                For i As Integer = 0 To formdt.Columns.Count - 1
                    If Not formdt.Rows(0).Item(i).ToString = _FormDt.Rows(0).Item(i).ToString Then
                        DelFlg = False
                        Exit For
                    End If
                Next

                If DelFlg Then
                    'すでにスコア情報が登録されている場合
                    For i As Integer = 0 To scoredt.Columns.Count - 1
                        ' Only score rows 0 and 1 are compared, column by column; both tables must
                        ' have at least two rows or the indexer throws.
                        If Not scoredt.Rows(0).Item(i).ToString = _ScoreDT.Rows(0).Item(i).ToString Then
                            DelFlg = False
                            Exit For
                        End If

                        If Not scoredt.Rows(1).Item(i).ToString = _ScoreDT.Rows(1).Item(i).ToString Then
                            DelFlg = False
                            Exit For
                        End If

                    Next

                End If

                If Not DelFlg Then
                    '変更した場合

                    '更新選択時実行可能
                    If Me.MessageProvider.GetMessage("Q0015", "試合情報を登録して、" & FxButton1.Text & "画面を開きます。").Show() = Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    Body.ClearColor()
                    If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
                        Exit Sub
                    End If


                    ' Same yyyyMMdd to yyyy/MM/dd rewrite as in Create mode; the comparison above
                    ' ran before this, on the unformatted value.
                    formdt.Rows(0)("試合日") = formdt.Rows(0)("試合日").ToString.Substring(0, 4) & "/" & formdt.Rows(0)("試合日").ToString.Substring(4, 2) & "/" & formdt.Rows(0)("試合日").ToString.Substring(6, 2)

                    '勝敗の設定
                    Dim sHai1 As String = String.Empty
                    Dim sHai2 As String = String.Empty
                    SetShohai(sHai1, sHai2)
                    formdt.Columns.Add("先攻勝ち")
                    formdt.Columns.Add("後攻勝ち")
                    formdt.Rows(0)("先攻勝ち") = sHai1
                    formdt.Rows(0)("後攻勝ち") = sHai2

                    If Transaction Is Nothing = False Then
                        Transaction.BeginTransaction()
                    End If
                    Me.Cursor = Cursors.WaitCursor
                    Try
                        Using service As New SBE006Service
                            ' The update is keyed by txt01 parsed as an integer, so txt01 must
                            ' hold a whole number.
                            service.update(Integer.Parse(txt01.Value), formdt.Rows(0), scoredt, Transaction)
                        End Using
                        Me.Cursor = Cursors.Default
                        Transaction.Commit()
                        SetGameInfoList()
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        Me.MessageProvider.GetMessage("E9012", ex.Message).Show()
                        If Transaction Is Nothing = False Then
                            Transaction.Rollback()
                        End If
                        Return
                    End Try
                End If
        End Select

        Dim formdt0 As DataTable
        Using service As New SBE006Service
            ' Reloads the stored game so the form shows what was saved, including on the no-change
            ' path.
            formdt0 = service.GetGameInfo(Integer.Parse(txt01.Value))
        End Using
        If formdt0 Is Nothing = False Then
            If formdt0.Rows.Count > 0 Then
                SetFormData(formdt0)

                '初期値はスコア入力不可
                spd02.Cells(2, 1).Edit = False
                ' Both score cells are locked first; the last lines of the method decide whether
                ' they reopen.
                spd02.Cells(3, 1).Edit = False
            End If
        End If

        ' ShowDialog blocks, so the steps below run only after SBE020 closes.
        Using frm As New SBE020(Integer.Parse(txt01.Value))
            frm.ShowDialog(Me)
        End Using

        ' After a first insert the form becomes Modify, so the next click compares and updates
        ' instead of inserting again.
        If Me.CrudMode = FxForm.CrudModeArgs.Create Then
            btnAdd.Enabled = False
            btn_SelectDel.Enabled = False
            btnModify.Enabled = True
            btnDelete.Enabled = True
            Me.CrudMode = FxForm.CrudModeArgs.Modify
        End If

        '対戦チーム権限があるなら入力可
        Dim sTeamKbn As String = String.Empty
        ' Both score cells take the same CanTeamEdit result, which decides whether they can be
        ' edited after the dialog.
        spd02.Cells(2, 1).Edit = CanTeamEdit(sTeamKbn)
        spd02.Cells(3, 1).Edit = CanTeamEdit(sTeamKbn)
    End Sub
#End Region


End Class
