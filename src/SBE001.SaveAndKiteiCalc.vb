' Handles saving and derived-value calculation for the SBE001 form. btnAdd inserts the record from
' the "Taikaimei" mapping, but only when the service reports no existing row. btnModify updates
' that record and first writes a before/after history entry when 大会名 has changed. Both verify the
' form, ask for confirmation, then run updateGameInfo with txt08 plus the insert or update inside
' the form's Transaction, committing on success and rolling back on any exception. The LostFocus
' handlers recompute txt04 from txt03 × txt09 and txt05 from txt03 × txt11 ÷ txt12, remembering
' the last input in an _oldTxt field so unchanged input is not recalculated.
Imports System
Imports System.Data
Imports System.Text

Imports NCCommonLib
Imports NC.Fx
Imports NC.Fx.Data

Imports SoftBallScore.SBCommon

Partial Public Class SBE001
    Inherits NCCommonLib.AbsInputForm

#Region "初期処理"

#End Region

#Region "画面イベント"

#Region "コントロールのイベント"

    ''' <summary>
    ''' Rejects txt08 when it exceeds 3 Shift_JIS bytes or is not an integer of at least 1; both
    ''' save buttons later call Integer.Parse on this value. Both checks run, so input such as
    ''' "0000" (4 bytes and below 1) receives SetError twice.
    ''' </summary>
    Private Sub txt08_Verifing(ByVal sender As System.Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles txt08.Verifing

        ' Counts bytes rather than characters: a full-width character takes two bytes in
        ' Shift_JIS, so one full-width character plus one ASCII digit already reaches 3.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt08.Value) > 3 Then
            txt08.SetError(MessageProvider.GetMessage("E0019", "3"))
            e.Cancel = True
        End If

        Dim iVal As Integer
        ' OrElse skips the range test when parsing fails; both "abc" and "0" end here and cancel
        ' validation.
        If Integer.TryParse(txt08.Value, iVal) = False OrElse iVal < 1 Then
            txt08.SetError(MessageProvider.GetMessage("E0052", "1以上"))
            e.Cancel = True
            Return
        End If

    End Sub

#End Region

#Region "ボタンクリック"


    ''' <summary>
    ''' Registers a new record. It is refused whenever GetTaikaiNmAndKiteisu returns any row, so
    ''' existing data must be deleted before the screen can insert again.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Body.ClearColor()

        If Me.Body.Verify = False Then
            Return
        End If


        Dim dtTaikaimei As New DataTable


        Using service As New SBE001Service
            dtTaikaimei = service.GetTaikaiNmAndKiteisu()

        End Using

        ' A Nothing or empty result means nothing is registered yet; any row blocks the insert.
        If Not dtTaikaimei Is Nothing AndAlso dtTaikaimei.Rows.Count > 0 Then

            MessageProvider.GetMessage("E9101", "登録データが存在します。削除を行ってから登録してください。").Show()

            Return

        End If


        ' Choosing Cancel on the confirmation returns focus to btnAdd and leaves the database
        ' untouched.
        If MessageProvider.GetMessage("Q0001").Show = DialogResult.Cancel Then

            btnAdd.Focus()

            Return

        End If

        ' The mapping exports the on-screen values as a DataTable; only Rows(0) is inserted below.
        dtTaikaimei = Me.MappingProvider("Taikaimei").ExportDataTable




        ' The same Transaction is passed to updateGameInfo and insert, so those two writes commit
        ' or roll back together.
        If Transaction IsNot Nothing Then

            Transaction.BeginTransaction()

        End If

        Try
            'データ更新
            Using service As New SBE001Service



                ' Integer.Parse throws on a non-integer txt08; the Catch below turns that into
                ' E9011 and a rollback.
                service.updateGameInfo(Integer.Parse(txt08.Value), Transaction)


                service.insert(dtTaikaimei.Rows(0), Transaction)


                ' Compares against the full-width character "１", not ASCII "1". For any other
                ' cmb01 value Update_Sokuho also runs, and it is called without the Transaction
                ' argument.
                If cmb01.Value <> "１" Then

                    service.Update_Sokuho()

                End If

            End Using

            Transaction.Commit()

            MessageProvider.GetMessage("I0001").Show()

            ' After a successful insert the form switches to update mode: btnAdd is disabled so
            ' the screen cannot insert a second time, and btnModify becomes available.
            btnAdd.Enabled = False
            btnModify.Enabled = True
            txt20.Focus()

        Catch ex As Exception
            ' An exception from any service call or from Commit shows E9011 with the exception
            ' text, then rolls back when a transaction object exists.
            MessageProvider.GetMessage("E9011", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Updates the registered record. Unlike btnAdd, it does not check whether a record exists; it
    ''' first compares the stored 大会名 with the screen value to decide whether to write history.
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        Body.ClearColor()

        If Me.Body.Verify = False Then
            Return
        End If

        If MessageProvider.GetMessage("Q0002").Show = DialogResult.Cancel Then

            btnModify.Focus()

            Return

        End If


        Dim dtTaikai As New DataTable

        dtTaikai = Me.MappingProvider("Taikaimei").ExportDataTable


        If Transaction IsNot Nothing Then

            Transaction.BeginTransaction()

        End If

        ' The wait cursor is reset on both the success and the exception path; Refresh repaints it
        ' before the database work starts.
        Me.Cursor = Cursors.WaitCursor()

        Me.Refresh()

        Try

            'データ更新
            Using service As New SBE001Service

                Dim dtTaikaiImKai As New DataTable

                ' GetRecord supplies the stored values from before the update, which become the 前
                ' (before) side of the history.
                dtTaikaiImKai = service.GetRecord()

                '大会名が変更されていれば更新履歴に登録
                If Not dtTaikaiImKai Is Nothing AndAlso dtTaikaiImKai.Rows.Count > 0 Then

                    ' Only the first stored row's 大会名 is compared; when it equals the screen
                    ' value, no history is written and only the update runs.
                    If dtTaikaiImKai.Rows(0)("大会名").ToString <> dtTaikai.Rows(0)("大会名").ToString() Then

                        Dim iColcnt As Integer
                        ' Fixed before the loop, so columns added inside it are never visited:
                        ' with original columns 大会名 and 先攻後攻, iColcnt stays 1 even after two 後
                        ' columns are appended.
                        iColcnt = dtTaikaiImKai.Columns.Count - 1

                        Dim sCmpCol As String = String.Empty
                        For Rowcnt As Integer = 0 To dtTaikaiImKai.Rows.Count - 1

                            For intLoop As Integer = 0 To iColcnt

                                ' On the first row each original column is renamed with the prefix
                                ' 前 and a matching 後 column is appended. For example, 大会名 and 先攻後攻
                                ' become 前大会名, 前先攻後攻, 後大会名 and 後先攻後攻; later rows reuse these
                                ' columns.
                                If Rowcnt = 0 Then

                                    sCmpCol = dtTaikaiImKai.Columns(intLoop).ColumnName

                                    dtTaikaiImKai.Columns(intLoop).ColumnName = "前" & sCmpCol
                                    dtTaikaiImKai.Columns.Add("後" & sCmpCol)

                                End If

                                ' Strips the one-character prefix to recover the original name,
                                ' e.g. 前大会名 gives 大会名.
                                sCmpCol = dtTaikaiImKai.Columns(intLoop).ColumnName.Substring(1, dtTaikaiImKai.Columns(intLoop).ColumnName.Length - 1)
                                ' The 後 side of 大会名 takes the new screen value, while every other
                                ' 後 column copies its 前 value, so only the name appears changed.
                                If dtTaikaiImKai.Columns(intLoop).ColumnName = "前大会名" Then
                                    dtTaikaiImKai.Rows(Rowcnt)("後大会名") = dtTaikai.Rows(0)("大会名").ToString()
                                Else
                                    dtTaikaiImKai.Rows(Rowcnt)("後" & sCmpCol) = dtTaikaiImKai.Rows(Rowcnt)("前" & sCmpCol).ToString()
                                End If

                            Next

                        Next

                        '履歴で登録するカラムは前XXXXと後XXXX
                        For icnt As Integer = dtTaikaiImKai.Columns.Count - 1 To 0 Step -1

                            ' The loop runs from the last index down so that RemoveAt does not
                            ' shift columns not yet visited. Both 先攻後攻 columns are dropped,
                            ' leaving the remaining 前/後 pairs for insertHis.
                            If dtTaikaiImKai.Columns(icnt).ColumnName = "前先攻後攻" OrElse dtTaikaiImKai.Columns(icnt).ColumnName = "後先攻後攻" Then
                                dtTaikaiImKai.Columns.RemoveAt(icnt)
                            End If

                        Next

                        ' Runs inside the same Transaction as the update, so a failure in either
                        ' one also rolls back the history row.
                        service.insertHis("1", "大会名", dtTaikaiImKai, Transaction)

                    End If

                End If

                ' Integer.Parse throws on a non-integer txt08, which the Catch turns into E9012
                ' and a rollback.
                service.updateGameInfo(Integer.Parse(txt08.Value), Transaction)


                service.update(dtTaikai.Rows(0), Transaction)


                If cmb01.Value <> "１" Then

                    service.Update_Sokuho()

                End If

            End Using


            Me.Cursor = Cursors.Default

            ' The commit covers updateGameInfo, update and, when it was written, the history row;
            ' the button states are left unchanged.
            Transaction.Commit()

            MessageProvider.GetMessage("I0001").Show()
            txt20.Focus()

        Catch ex As Exception


            Me.Cursor = Cursors.Default

            MessageProvider.GetMessage("E9012", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Despite its name, this handles btnClose.Click; it passes the form's Type object as the
    ''' sender to ToolStripMenuItem_Click.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ToolStripMenuItem_Click(Me.[GetType](), e)

    End Sub


    ''' <summary>
    ''' Fills txt04 and txt05 from txt03 alone using fixed factors, ignoring txt09, txt11 and txt12.
    ''' Index 0 uses txt03 × 24 ÷ 10 and index 1 uses txt03 × 21 ÷ 10; both use txt03 × 7 ÷ 3 for
    ''' txt05. With txt03 = 10 and index 0, Marume receives "24" with digit argument 0. Any other
    ''' index changes nothing.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click

        Dim iGames As Integer

        Select Case cmb01.SelectedIndex

            Case 0

                ' TryParse guards the Integer.Parse calls: a non-integer txt03 leaves both result
                ' fields unchanged.
                If Integer.TryParse(txt03.Value, iGames) Then
                    txt04.Value = NCCommon.Marume("UKIN", "0", (((Integer.Parse(txt03.Value)) * 24) / 10.0).ToString(), 0).ToString
                    txt05.Value = NCCommon.Marume("UKIN", "0", (((Integer.Parse(txt03.Value)) * 7) / 3.0).ToString(), 1).ToString
                End If

            Case 1

                If Integer.TryParse(txt03.Value, iGames) Then
                    txt04.Value = NCCommon.Marume("UKIN", "0", (((Integer.Parse(txt03.Value)) * 21) / 10.0).ToString(), 0).ToString
                    txt05.Value = NCCommon.Marume("UKIN", "0", (((Integer.Parse(txt03.Value)) * 7) / 3.0).ToString(), 1).ToString
                End If

        End Select

    End Sub


#End Region

    ''' <summary>
    ''' Each LostFocus handler passes its own _oldTxt field ByRef, so the calc method can record the
    ''' input it last computed from.
    ''' </summary>
    Private Sub txt03_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt03.LostFocus

        calc_KiteiDaseki_KiteiIninng(txt03, _oldTxt03)

    End Sub

    Private Sub txt09_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt09.LostFocus

        calc_KiteiDaseki(txt09, _oldTxt09)

    End Sub

    Private Sub txt11_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt11.LostFocus

        calc_KiteiIninng(txt11, _oldTxt11)

    End Sub

    Private Sub txt12_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt12.LostFocus
        ' Only txt12 is pre-checked here: non-numeric text skips the calculation silently, instead
        ' of showing the error the calc method would raise.
        If NCCommon.IsNumeric(txt12.Text) Then

            calc_KiteiIninng(txt12, _oldTxt12)

        End If
    End Sub

    ''' <summary>
    ''' Buttons are passed in fixed positional slots after e. The eight leading Nothing values, and
    ''' the one between btnModify and btnClose, leave those slots without a button.
    ''' </summary>
    Private Sub SBE001_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '2013/05/15 ファンクションキーの有効無効追加 ADD START 
        NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                                         Me.btnAdd, Me.btnModify, Nothing, Me.btnClose)
        '2013/05/15 ファンクションキーの有効無効追加 ADD END
    End Sub

    ''' <summary>
    ''' Recalculates both txt04 and txt05. It returns early only when the input is unchanged and
    ''' both results are filled, so clearing a result forces recalculation even with the same input.
    ''' </summary>
    Private Sub calc_KiteiDaseki_KiteiIninng(ByVal txt As NC.Fx.Windows.Forms.FxTextBox, ByRef oldText As String)

        If txt.Text = oldText AndAlso String.IsNullOrEmpty(txt04.Text) = False AndAlso String.IsNullOrEmpty(txt05.Text) = False Then

            Return

        End If

        Dim iChk As Integer
        ' Inputs are checked in the order txt03, txt09, txt11, txt12. The first failure marks that
        ' field, shows a message, moves focus there and returns, leaving oldText unchanged so the
        ' next LostFocus tries again.
        If String.IsNullOrEmpty(txt03.Value) OrElse Integer.TryParse(txt03.Value, iChk) = False Then

            txt03.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定試合数に正しい値を入力してください。").Show()

            txt03.Focus()
            Return

        End If
        ' txt09 and txt12 only need to be numeric and are read with Double.Parse, so decimals are
        ' allowed; txt03 and txt11 must parse as Integer.
        If String.IsNullOrEmpty(txt09.Value) OrElse NCCommonLib.NCCommon.IsNumeric(txt09.Value) = False Then

            txt09.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定打席基準値に正しい値を入力してください。").Show()

            txt09.Focus()
            Return

        End If
        If String.IsNullOrEmpty(txt11.Value) OrElse Integer.TryParse(txt11.Value, iChk) = False Then

            txt11.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定投球回数基準値子数に正しい値を入力してください。").Show()

            txt11.Focus()
            Return

        End If

        If String.IsNullOrEmpty(txt12.Value) OrElse NCCommonLib.NCCommon.IsNumeric(txt12.Value) = False Then

            txt12.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定投球回数基準値母数に正しい値を入力してください。").Show()

            txt12.Focus()
            Return

        End If


        ' All three cases apply the same formulas, so cmb01's index does not affect the result.
        ' Example: txt03 = 10 and txt09 = 3.5 give 35 for txt04 (digit argument 0); txt11 = 7 and
        ' txt12 = 3 give 70 ÷ 3 ≈ 23.33 for txt05 (argument 1).
        Select Case cmb01.SelectedIndex

            Case 0

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt04.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Double.Parse(txt09.Value))).ToString(), 0).ToString
                    ' Integer × Integer, then ÷ Double, yields a Double; the extra parentheses do
                    ' not change the left-to-right order used in the other cases.
                    txt05.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Integer.Parse(txt11.Value)) / Double.Parse(txt12.Value)).ToString(), 1).ToString

                End If


            Case 1

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt04.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Double.Parse(txt09.Value))).ToString(), 0).ToString

                    txt05.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Integer.Parse(txt11.Value) / Double.Parse(txt12.Value))).ToString(), 1).ToString

                End If

            Case Else

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt04.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Double.Parse(txt09.Value))).ToString(), 0).ToString

                    txt05.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Integer.Parse(txt11.Value) / Double.Parse(txt12.Value))).ToString(), 1).ToString

                End If

        End Select

        ' Clears earlier errors on the result fields once fresh values are written.
        txt04.ClearError()
        txt05.ClearError()
        ' DoEvents processes pending window messages so the new values are painted immediately.
        Application.DoEvents()

        ' Recorded only after a successful calculation; the early returns above keep the old
        ' value, so invalid input is retried.
        oldText = txt.Text

    End Sub

    ''' <summary>
    ''' Recomputes only txt04 = txt03 × txt09 and validates just those two fields; for example, 12 ×
    ''' 2.5 gives 30 before Marume with digit argument 0.
    ''' </summary>
    Private Sub calc_KiteiDaseki(ByVal txt As NC.Fx.Windows.Forms.FxTextBox, ByRef oldText As String)

        ' Skips the work when this field's text is unchanged and txt04 already holds a value.
        If txt.Text = oldText AndAlso String.IsNullOrEmpty(txt04.Text) = False Then

            Return

        End If

        Dim iChk As Integer
        If String.IsNullOrEmpty(txt03.Value) OrElse Integer.TryParse(txt03.Value, iChk) = False Then

            txt03.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定試合数に正しい値を入力してください。").Show()

            txt03.Focus()
            Return

        End If

        If String.IsNullOrEmpty(txt09.Value) OrElse NCCommonLib.NCCommon.IsNumeric(txt09.Value) = False Then

            txt09.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定打席基準値に正しい値を入力してください。").Show()

            txt09.Focus()
            Return

        End If


        ' Every case uses the same formula, so the index has no effect on txt04.
        Select Case cmb01.SelectedIndex

            Case 0

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt04.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Double.Parse(txt09.Value))).ToString(), 0).ToString

                End If


            Case 1

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt04.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Double.Parse(txt09.Value))).ToString(), 0).ToString

                End If

            Case Else

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt04.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Double.Parse(txt09.Value))).ToString(), 0).ToString

                End If

        End Select

        txt04.ClearError()

        Application.DoEvents()

        oldText = txt.Text

    End Sub
    ''' <summary>
    ''' Recomputes only txt05 = txt03 × txt11 ÷ txt12 and is shared by txt11 and txt12, each with
    ''' its own _oldTxt field. For example, 12 × 7 ÷ 3 gives 28 before Marume with digit argument 1.
    ''' </summary>
    Private Sub calc_KiteiIninng(ByVal txt As NC.Fx.Windows.Forms.FxTextBox, ByRef oldText As String)

        ' txt09 is not validated on this path because txt04 is never touched here.
        If txt.Text = oldText AndAlso String.IsNullOrEmpty(txt05.Text) = False Then

            Return

        End If

        Dim iChk As Integer
        If String.IsNullOrEmpty(txt03.Value) OrElse Integer.TryParse(txt03.Value, iChk) = False Then

            txt03.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定試合数に正しい値を入力してください。").Show()

            txt03.Focus()
            Return

        End If

        If String.IsNullOrEmpty(txt11.Value) OrElse Integer.TryParse(txt11.Value, iChk) = False Then

            txt11.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定投球回数基準値子数に正しい値を入力してください。").Show()

            txt11.Focus()
            Return

        End If

        If String.IsNullOrEmpty(txt12.Value) OrElse NCCommonLib.NCCommon.IsNumeric(txt12.Value) = False Then

            txt12.SetError(MessageProvider.GetMessage("E9101"))

            MessageProvider.GetMessage("E9101", "規定投球回数基準値母数に正しい値を入力してください。").Show()

            txt12.Focus()
            Return

        End If


        Select Case cmb01.SelectedIndex

            Case 0

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt05.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Integer.Parse(txt11.Value)) / Double.Parse(txt12.Value)).ToString(), 1).ToString

                End If


            Case 1

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt05.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Integer.Parse(txt11.Value) / Double.Parse(txt12.Value))).ToString(), 1).ToString

                End If

            Case Else

                If String.IsNullOrEmpty(txt03.Value) = False Then

                    txt05.Value = NCCommonLib.NCCommon.Marume("UKIN", "0", ((Integer.Parse(txt03.Value) * Integer.Parse(txt11.Value) / Double.Parse(txt12.Value))).ToString(), 1).ToString

                End If

        End Select

        txt05.ClearError()

        Application.DoEvents()

        oldText = txt.Text

    End Sub

    ''' <summary>
    ''' Limits cmb20's typed text to 16 Shift_JIS bytes (eight full-width characters) and sets
    ''' e.Cancel when the limit is exceeded.
    ''' </summary>
    Private Sub cmb20_Verifing(ByVal sender As System.Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles cmb20.Verifing

        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cmb20.Text) > 16 Then

            cmb20.SetError(MessageProvider.GetMessage("E0019", "16"))

            e.Cancel = True

            Return

        End If

    End Sub

    ''' <summary>
    ''' Applies the same 16-byte Shift_JIS limit to txt23.Text.
    ''' </summary>
    Private Sub txt23_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt23.Verifing

        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt23.Text) > 16 Then

            txt23.SetError(MessageProvider.GetMessage("E0019", "16"))

            e.Cancel = True

            Return

        End If

    End Sub

    ''' <summary>
    ''' Applies a 12-byte limit to txt20. Besides calling SetError, it shows the message as a dialog
    ''' and refocuses txt20, without setting e.Cancel.
    ''' </summary>
    Private Sub txt20_Verifing(ByVal sender As System.Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles txt20.Verifing

        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt20.Value) > (12) Then

            txt20.SetError(MessageProvider.GetMessage("E0019", "12"))
            MessageProvider.GetMessage("E0019", "12").Show()
            txt20.Focus()

            Return

        End If

    End Sub

#End Region

End Class
