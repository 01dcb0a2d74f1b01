' Imports rows chosen in an Excel import dialog into the form's three spread grids, replacing what
' they showed. The click handler loads a table through SBR016Service, and that table supplies the
' dialog's data and the column schema. After the dialog returns and the user confirms, the handler
' clears the grids. It then splits the returned rows by their 区分 text into three tables cloned
' from that schema. Rows with "1" go to spd01, "2" to spd02 and "3" to spd03, each through that
' grid's mapping provider.
Imports NC.Fx.Windows.Forms.FxSpread

Partial Public Class SBR018
    Inherits NCCommonLib.AbsInputForm

#Region "フォームメンバー"
    'トランザクション
    Dim Transaction As NC.Fx.Data.FxTransaction

#End Region

#Region "エクセル取込"
    ''' <summary>
    ''' Runs the whole import synchronously while the modal dialog and message box block the form.
    ''' The grids change only if the dialog leaves a non-empty Exceldt and the user answers OK to
    ''' the Q2004 message.
    ''' </summary>
    Private Sub btnxlsIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnxlsIN.Click
        Dim Figures As System.Data.DataTable = Nothing
        Dim blnResult As Boolean
        ' The service is disposed as soon as Figures is filled, so the dialog and the row copying
        ' below work only on the in-memory table.
        Using srv As New SBR016Service
            srv.FillAll(Figures, Transaction)
        End Using
        ' Figures is given to the dialog as both import and export table, with mode "0" and the
        ' table name. The rows the dialog produced come back in Exceldt after ShowDialog returns.
        Using xlsForm As New Excel_Import_Export_KIROKU
            xlsForm.Mode = "0"
            xlsForm.Importdt = Figures
            xlsForm.Exportdt = Figures
            xlsForm.TableNM = "Ｔ記録新"
            xlsForm.ShowDialog()
            blnResult = xlsForm.Result

            ' A Nothing or empty Exceldt leaves Figures and all three grids untouched.
            If Not xlsForm.Exceldt Is Nothing Then
                If xlsForm.Exceldt.Rows.Count <> 0 Then
                    If Me.MessageProvider("Q2004").Show = Windows.Forms.DialogResult.OK Then

                        ' Redraw is switched off on all three grids while they are cleared and
                        ' refilled, and switched back on only after the three imports.
                        spd01.AutoRedraw = False
                        spd02.AutoRedraw = False
                        spd03.AutoRedraw = False

                        '一旦すべてクリアする
                        Figures.Clear()
                        ' The grids are emptied even when no incoming row has a 区分 of 1, 2 or 3,
                        ' so an import holding only other categories ends with blank grids.
                        spd01.Clear()
                        spd02.Clear()
                        spd03.Clear()

                        '試合記録用
                        Dim dtGame As System.Data.DataTable = Figures.Clone
                        ' Clone copies the columns of Figures without its rows, so the three
                        ' tables start empty but accept the column names assigned below. Clearing
                        ' Figures first does not affect their schema.
                        Dim dtRecord As System.Data.DataTable = Figures.Clone
                        Dim dtEND As System.Data.DataTable = Figures.Clone
                        ' Each counter is the index of the next row in its table. It advances only
                        ' after every column of that row is set, so after a failure it still
                        ' points at the half-filled row.
                        Dim intTrucking As Integer = 0
                        Dim intTrucking2 As Integer = 0
                        Dim intTrucking3 As Integer = 0
                        Dim i As Integer = 0
                        ' Excel rows are visited in order, so each target table keeps the relative
                        ' order its rows had in Exceldt.
                        For i = 0 To xlsForm.Exceldt.Rows.Count - 1
                            Try
                                ' 区分 is compared as text. A row whose value is anything other than
                                ' "1", "2" or "3" matches none of the three blocks and is dropped
                                ' without a message.
                                If xlsForm.Exceldt.Rows(i).Item("区分").ToString = "1" Then
                                    dtGame.Rows.Add()
                                    dtGame.Rows(intTrucking).Item("区分") = xlsForm.Exceldt.Rows(i).Item("区分").ToString
                                    ' 記録番号 holds the zero-based position in Exceldt, not a
                                    ' per-table count. For 区分 values "1", "2", "1", the game table
                                    ' gets numbers "0" and "2" and the record table gets "1".
                                    dtGame.Rows(intTrucking).Item("記録番号") = i.ToString
                                    dtGame.Rows(intTrucking).Item("項目") = xlsForm.Exceldt.Rows(i).Item("項目名").ToString
                                    dtGame.Rows(intTrucking).Item("項目ＩＤ") = xlsForm.Exceldt.Rows(i).Item("項目ＩＤ").ToString
                                    dtGame.Rows(intTrucking).Item("記録") = xlsForm.Exceldt.Rows(i).Item("記録表示").ToString
                                    dtGame.Rows(intTrucking).Item("記録率") = xlsForm.Exceldt.Rows(i).Item("記録率").ToString
                                    dtGame.Rows(intTrucking).Item("試合番号") = xlsForm.Exceldt.Rows(i).Item("試合番号").ToString
                                    ' An empty 時間 is skipped, so the column keeps the cloned
                                    ' schema's default for a new row instead of receiving an empty
                                    ' string.
                                    If Not String.IsNullOrEmpty(xlsForm.Exceldt.Rows(i).Item("時間").ToString) Then
                                        dtGame.Rows(intTrucking).Item("時間") = xlsForm.Exceldt.Rows(i).Item("時間").ToString
                                    End If
                                    dtGame.Rows(intTrucking).Item("年度") = xlsForm.Exceldt.Rows(i).Item("年度").ToString
                                    dtGame.Rows(intTrucking).Item("チーム名１") = xlsForm.Exceldt.Rows(i).Item("先攻チーム").ToString
                                    dtGame.Rows(intTrucking).Item("チーム名２") = xlsForm.Exceldt.Rows(i).Item("後攻チーム").ToString
                                    dtGame.Rows(intTrucking).Item("先合計") = xlsForm.Exceldt.Rows(i).Item("先攻得点").ToString
                                    dtGame.Rows(intTrucking).Item("後合計") = xlsForm.Exceldt.Rows(i).Item("後攻得点").ToString
                                    ' No source column is read for 大会名, so it is always written as
                                    ' an empty string.
                                    dtGame.Rows(intTrucking).Item("大会名") = ""
                                    dtGame.Rows(intTrucking).Item("イニング") = xlsForm.Exceldt.Rows(i).Item("イニング").ToString
                                    dtGame.Rows(intTrucking).Item("記録１") = xlsForm.Exceldt.Rows(i).Item("先攻内訳").ToString
                                    dtGame.Rows(intTrucking).Item("記録２") = xlsForm.Exceldt.Rows(i).Item("後攻内訳").ToString
                                    intTrucking += 1
                                End If
                                ' Uses the same column mapping as the 区分 "1" block, written to
                                ' dtRecord with its own counter.
                                If xlsForm.Exceldt.Rows(i).Item("区分").ToString = "2" Then
                                    dtRecord.Rows.Add()
                                    dtRecord.Rows(intTrucking2).Item("区分") = xlsForm.Exceldt.Rows(i).Item("区分").ToString
                                    dtRecord.Rows(intTrucking2).Item("記録番号") = i.ToString
                                    dtRecord.Rows(intTrucking2).Item("項目") = xlsForm.Exceldt.Rows(i).Item("項目名").ToString
                                    dtRecord.Rows(intTrucking2).Item("項目ＩＤ") = xlsForm.Exceldt.Rows(i).Item("項目ＩＤ").ToString
                                    dtRecord.Rows(intTrucking2).Item("記録") = xlsForm.Exceldt.Rows(i).Item("記録表示").ToString
                                    dtRecord.Rows(intTrucking2).Item("記録率") = xlsForm.Exceldt.Rows(i).Item("記録率").ToString
                                    dtRecord.Rows(intTrucking2).Item("試合番号") = xlsForm.Exceldt.Rows(i).Item("試合番号").ToString
                                    If Not String.IsNullOrEmpty(xlsForm.Exceldt.Rows(i).Item("時間").ToString) Then
                                        dtRecord.Rows(intTrucking2).Item("時間") = xlsForm.Exceldt.Rows(i).Item("時間").ToString
                                    End If
                                    dtRecord.Rows(intTrucking2).Item("年度") = xlsForm.Exceldt.Rows(i).Item("年度").ToString
                                    dtRecord.Rows(intTrucking2).Item("チーム名１") = xlsForm.Exceldt.Rows(i).Item("先攻チーム").ToString
                                    dtRecord.Rows(intTrucking2).Item("チーム名２") = xlsForm.Exceldt.Rows(i).Item("後攻チーム").ToString
                                    dtRecord.Rows(intTrucking2).Item("先合計") = xlsForm.Exceldt.Rows(i).Item("先攻得点").ToString
                                    dtRecord.Rows(intTrucking2).Item("後合計") = xlsForm.Exceldt.Rows(i).Item("後攻得点").ToString
                                    dtRecord.Rows(intTrucking2).Item("大会名") = ""
                                    dtRecord.Rows(intTrucking2).Item("イニング") = xlsForm.Exceldt.Rows(i).Item("イニング").ToString
                                    dtRecord.Rows(intTrucking2).Item("記録１") = xlsForm.Exceldt.Rows(i).Item("先攻内訳").ToString
                                    dtRecord.Rows(intTrucking2).Item("記録２") = xlsForm.Exceldt.Rows(i).Item("後攻内訳").ToString
                                    intTrucking2 += 1
                                End If
                                ' Uses the same mapping again, written to dtEND with the third
                                ' counter.
                                If xlsForm.Exceldt.Rows(i).Item("区分").ToString = "3" Then
                                    dtEND.Rows.Add()
                                    dtEND.Rows(intTrucking3).Item("区分") = xlsForm.Exceldt.Rows(i).Item("区分").ToString
                                    dtEND.Rows(intTrucking3).Item("記録番号") = i.ToString
                                    dtEND.Rows(intTrucking3).Item("項目") = xlsForm.Exceldt.Rows(i).Item("項目名").ToString
                                    dtEND.Rows(intTrucking3).Item("項目ＩＤ") = xlsForm.Exceldt.Rows(i).Item("項目ＩＤ").ToString
                                    dtEND.Rows(intTrucking3).Item("記録") = xlsForm.Exceldt.Rows(i).Item("記録表示").ToString
                                    dtEND.Rows(intTrucking3).Item("記録率") = xlsForm.Exceldt.Rows(i).Item("記録率").ToString
                                    dtEND.Rows(intTrucking3).Item("試合番号") = xlsForm.Exceldt.Rows(i).Item("試合番号").ToString
                                    If Not String.IsNullOrEmpty(xlsForm.Exceldt.Rows(i).Item("時間").ToString) Then
                                        dtEND.Rows(intTrucking3).Item("時間") = xlsForm.Exceldt.Rows(i).Item("時間").ToString
                                    End If
                                    dtEND.Rows(intTrucking3).Item("年度") = xlsForm.Exceldt.Rows(i).Item("年度").ToString
                                    dtEND.Rows(intTrucking3).Item("チーム名１") = xlsForm.Exceldt.Rows(i).Item("先攻チーム").ToString
                                    dtEND.Rows(intTrucking3).Item("チーム名２") = xlsForm.Exceldt.Rows(i).Item("後攻チーム").ToString
                                    dtEND.Rows(intTrucking3).Item("先合計") = xlsForm.Exceldt.Rows(i).Item("先攻得点").ToString
                                    dtEND.Rows(intTrucking3).Item("後合計") = xlsForm.Exceldt.Rows(i).Item("後攻得点").ToString
                                    dtEND.Rows(intTrucking3).Item("大会名") = ""
                                    dtEND.Rows(intTrucking3).Item("イニング") = xlsForm.Exceldt.Rows(i).Item("イニング").ToString
                                    dtEND.Rows(intTrucking3).Item("記録１") = xlsForm.Exceldt.Rows(i).Item("先攻内訳").ToString
                                    dtEND.Rows(intTrucking3).Item("記録２") = xlsForm.Exceldt.Rows(i).Item("後攻内訳").ToString
                                    intTrucking3 += 1
                                End If
                            Catch ex As Exception
                                ' Rows.Add appends at the counter's index, so a count above the
                                ' counter means a row was added but not finished. Removing it
                                ' keeps the counter equal to the row count for the next iteration.
                                ' Only the table matching this row's 区分 can hold such a row, since
                                ' the three tests exclude one another.
                                If dtGame.Rows.Count > intTrucking Then dtGame.Rows.RemoveAt(intTrucking)
                                If dtRecord.Rows.Count > intTrucking2 Then dtRecord.Rows.RemoveAt(intTrucking2)
                                If dtEND.Rows.Count > intTrucking3 Then dtEND.Rows.RemoveAt(intTrucking3)
                                ' The reported line is i plus 2, so the row at i = 0 is shown as
                                ' 2行目. After the message the loop goes on with the next row, so
                                ' one bad row does not stop the rest of the import.
                                MsgBox((i + 2).ToString & "行目：" & ex.Message.ToString, MsgBoxStyle.Exclamation)
                            End Try
                        Next

                        '取り込み
                        If Not dtGame Is Nothing Then
                            ' Empty tables are not passed to Import, so a grid with no matching
                            ' rows stays cleared.
                            If dtGame.Rows.Count > 0 Then
                                ' The game grid uses the "NewRecordGame" mapping, while spd02 and
                                ' spd03 share the "NewRecord" mapping.
                                Me.spd01.MappingProvider("NewRecordGame").Import(dtGame)
                            End If
                        End If
                        If Not dtRecord Is Nothing Then
                            If dtRecord.Rows.Count > 0 Then
                                Me.spd02.MappingProvider("NewRecord").Import(dtRecord)
                            End If
                        End If
                        If Not dtEND Is Nothing Then
                            If dtEND.Rows.Count > 0 Then
                                Me.spd03.MappingProvider("NewRecord").Import(dtEND)
                            End If
                        End If

                        ' Redraw is restored only here, after all three imports, so the grids
                        ' repaint once with the imported rows.
                        spd01.AutoRedraw = True
                        spd02.AutoRedraw = True
                        spd03.AutoRedraw = True

                    End If
                End If
            End If

        End Using

    End Sub
#End Region

End Class
