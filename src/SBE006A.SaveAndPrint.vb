' Handles the add, modify, delete, print and score-card buttons of the SBE006A form, which edits
' four spreads: spd01 and spd03 mapped as SENPATSU, and spd02 and spd04 mapped as HIKAE. Add and
' modify export the four spreads to DataTables, read game info for _GameNo, and pass everything to
' SBE006AService inside the shared Transaction. On success the exported tables are kept in the
' _Dajyun fields as a snapshot of what was saved. In Modify mode, print compares the current
' spreads against that snapshot and refuses when anything differs. Delete removes the game, sets
' CrudMode back to Add and empties the spreads through spreadInit.
Imports NC.Fx.Windows.Forms.FxSpread
Imports NC.Fx.Windows.Forms
Imports System.Windows.Forms

Partial Public Class SBE006A
    Inherits NCCommonLib.AbsInputForm

    '①②④で共通で使用する項目

    ' ========================================================================== 
    ' ボタンイベント処理　（追加ボタン押下時の処理）
    ' ========================================================================== 
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click

        ' Marks from an earlier attempt are cleared on all four spreads before Verify runs, so
        ' only marks from this check remain visible.
        spd01.ClearError()
        spd02.ClearError()
        spd03.ClearError()
        spd04.ClearError()

        ' 入力チェック
        If Me.Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            Return
        End If

        '確認ダイアログ
        If Me.MessageProvider("Q0001").Show = DialogResult.Cancel Then
            Return
        End If

        '選発主審選手テーブル
        Dim dttSenpatsuSY As New DataTable
        dttSenpatsuSY = Me.spd01.MappingProvider("SENPATSU").ExportDataTable

        '控え主審選手テーブル
        Dim dttHikaeSY As New DataTable
        Dim dttHikaeSYall As New DataTable
        dttHikaeSY = Me.spd02.MappingProvider("HIKAE").ExportDataTable

        '⑥HSDt_Allを同値に保つ
        dttHikaeSYall = dttHikaeSY.Copy()

        ' Pads with blank rows up to _TeamMaxCnt - _SenpatsuNin. With 25 and 9 the target is 16:
        ' an export of 10 rows adds rows 11 to 16, which is six rows, and an export of 16 or more
        ' adds none.
        For i As Integer = dttHikaeSY.Rows.Count + 1 To _TeamMaxCnt - _SenpatsuNin
            dttHikaeSY.Rows.Add(dttHikaeSY.NewRow())
        Next

        '選発副審選手テーブル
        Dim dttSenpatsuSK As New DataTable
        dttSenpatsuSK = Me.spd03.MappingProvider("SENPATSU").ExportDataTable

        '控え副審選手テーブル
        Dim dttHikaeSK As New DataTable
        Dim dttHikaeSKall As New DataTable
        dttHikaeSK = Me.spd04.MappingProvider("HIKAE").ExportDataTable

        '⑥HSKDt_Allを同値に保つ
        dttHikaeSKall = dttHikaeSK.Copy()

        ' Same padding rule as for spd02, applied after the unpadded copy was taken.
        For i As Integer = dttHikaeSK.Rows.Count + 1 To _TeamMaxCnt - _SenpatsuNin
            dttHikaeSK.Rows.Add(dttHikaeSK.NewRow())
        Next
        '③試合一覧編集・追加
        Dim dttGAMEINFO As New DataTable
        ' Game info is read in its own service instance before the transaction begins, so this
        ' read is outside what Rollback undoes.
        Using svc As New SBE006AService
            dttGAMEINFO = svc.GetGameInfoList(_GameNo)

        End Using

        ' The transaction is begun only when the form holds one, and the same object is passed to
        ' the service so the write joins it.
        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE006AService
                ' The service receives the padded HIKAE tables, not the unpadded copies.
                svc.insert(dttSenpatsuSY, dttHikaeSY, dttSenpatsuSK, dttHikaeSK, dttGAMEINFO, Transaction)
            End Using

            Me.Cursor = Cursors.Default
            Transaction.Commit()
            Me.MessageProvider("I0001").Show()
            ' Once the insert has committed, the record exists, so Add is disabled and Modify and
            ' Delete are enabled. CrudMode Modify makes btnPrint_Click check against the snapshot
            ' stored below.
            btnAdd.Enabled = False
            btnModify.Enabled = True
            btnDelete.Enabled = True

            Me.CrudMode = FxForm.CrudModeArgs.Modify
            ' Snapshot of what was just saved. The HIKAE entries are the unpadded copies, matching
            ' what a fresh export returns.
            _DajyunSSDt = dttSenpatsuSY
            _DajyunHSDt = dttHikaeSYall
            _DajyunSKDt = dttSenpatsuSK
            _DajyunHKDt = dttHikaeSKall
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9011", ex.Message).Show()
            If Not Transaction Is Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub


    ' ========================================================================== 
    ' ボタンイベント処理　（修正ボタン押下時の処理）
    ' ========================================================================== 
    Private Sub btnModify_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnModify.Click

        ' Same steps as btnAdd_Click, but with Q0002, update and E9012. The button states are left
        ' alone because the record already exists.
        spd01.ClearError()
        spd02.ClearError()
        spd03.ClearError()
        spd04.ClearError()
        ' 入力チェック
        If Me.Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            Return
        End If

        '確認ダイアログ
        If Me.MessageProvider("Q0002").Show = DialogResult.Cancel Then
            Return
        End If

        '選発主審選手テーブル
        Dim dttSenpatsuSY As New DataTable
        dttSenpatsuSY = Me.spd01.MappingProvider("SENPATSU").ExportDataTable

        '控え主審選手テーブル
        Dim dttHikaeSY As New DataTable
        Dim dttHikaeSYall As New DataTable
        dttHikaeSY = Me.spd02.MappingProvider("HIKAE").ExportDataTable

        '⑥HSDt_Allを同値に保つ
        dttHikaeSYall = dttHikaeSY.Copy()

        ' Same padding to _TeamMaxCnt - _SenpatsuNin rows as in btnAdd_Click.
        For i As Integer = dttHikaeSY.Rows.Count + 1 To _TeamMaxCnt - _SenpatsuNin
            dttHikaeSY.Rows.Add(dttHikaeSY.NewRow())
        Next

        '選発副審選手テーブル
        Dim dttSenpatsuSK As New DataTable
        dttSenpatsuSK = Me.spd03.MappingProvider("SENPATSU").ExportDataTable

        '控え副審選手テーブル
        Dim dttHikaeSK As New DataTable
        Dim dttHikaeSKall As New DataTable
        dttHikaeSK = Me.spd04.MappingProvider("HIKAE").ExportDataTable

        '⑥HSKDt_Allを同値に保つ
        dttHikaeSKall = dttHikaeSK.Copy()

        For i As Integer = dttHikaeSK.Rows.Count + 1 To _TeamMaxCnt - _SenpatsuNin
            dttHikaeSK.Rows.Add(dttHikaeSK.NewRow())
        Next
        '③試合一覧編集・追加
        Dim dttGAMEINFO As New DataTable
        Using svc As New SBE006AService
            dttGAMEINFO = svc.GetGameInfoList(_GameNo)
        End Using

        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE006AService
                svc.update(dttSenpatsuSY, dttHikaeSY, dttSenpatsuSK, dttHikaeSK, dttGAMEINFO, Transaction)
            End Using

            Me.Cursor = Cursors.Default
            Transaction.Commit()
            Me.MessageProvider("I0001").Show()
            ' The snapshot is refreshed only after commit, so printing is checked against the
            ' newly saved values.
            _DajyunSSDt = dttSenpatsuSY
            _DajyunHSDt = dttHikaeSYall
            _DajyunSKDt = dttSenpatsuSK
            _DajyunHKDt = dttHikaeSKall
            Me.CrudMode = FxForm.CrudModeArgs.Modify
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9012", ex.Message).Show()
            If Not Transaction Is Nothing Then
                Transaction.Rollback()
            End If
        End Try

    End Sub

    ' ========================================================================== 
    ' ボタンイベント処理　（削除ボタン押下時の処理）
    ' ========================================================================== 
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click

        Dim resultDialog As DialogResult

        ' Unlike add and modify, there is no Verify call. Deletion only needs the confirmation and
        ' is keyed by _GameNo and _GameDate.
        spd01.ClearError()
        spd02.ClearError()
        spd03.ClearError()
        spd04.ClearError()

        '確認ダイアログ
        resultDialog = Me.MessageProvider("Q0004").Show()

        If resultDialog = DialogResult.Cancel Then
            Return
        End If

        If Not Transaction Is Nothing Then
            Transaction.BeginTransaction()
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE006AService
                svc.delete(_GameNo, _GameDate, Transaction)
            End Using

            Me.Cursor = Cursors.Default
            Transaction.Commit()
            Me.MessageProvider("I0001").Show()
            ' The buttons return to the add state, matching CrudMode Add below.
            btnAdd.Enabled = True
            btnModify.Enabled = False
            btnDelete.Enabled = False

            Me.CrudMode = FxForm.CrudModeArgs.Add
            ' spreadInit empties the spreads. The _Dajyun snapshot is not cleared, but
            ' btnPrint_Click does not read it in Add mode.
            spreadInit()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9013", ex.Message).Show()
            If Not Transaction Is Nothing Then
                Transaction.Rollback()
            End If

        End Try

    End Sub

    ' ========================================================================== 
    ' スプレッド初期化
    ' ========================================================================== 
    Private Sub spreadInit()

        ' Redraw is suspended during the bulk clearing and turned back on at the end, so the
        ' spreads repaint once.
        spd01.AutoRedraw = False
        spd02.AutoRedraw = False
        spd03.AutoRedraw = False
        spd04.AutoRedraw = False
        ' The loop starts at row 1, so row 0 is never touched. It blanks columns 1, 2, 4, 5, 7, 8,
        ' 9 and the column whose index equals _SenpatsuNin.
        For i As Integer = 1 To spd01.Rows.Count - 1
            With spd01
                .Cells(i, 1).Value = String.Empty
                .Cells(i, 2).Value = String.Empty
                .Cells(i, 4).Value = String.Empty
                .Cells(i, 5).Value = String.Empty
                .Cells(i, 7).Value = String.Empty
                .Cells(i, 8).Value = String.Empty
                .Cells(i, 9).Value = String.Empty
                .Cells(i, _SenpatsuNin).Value = String.Empty
            End With
        Next

        Dim dttSpread As New DataTable
        dttSpread = spd02.MappingProvider("HIKAE").ExportDataTable
        ' Rows are removed from last to first so each RemoveAt index stays valid as the collection
        ' shrinks. Importing the empty table leaves spd02 with no data rows.
        For i As Integer = dttSpread.Rows.Count - 1 To 0 Step -1
            dttSpread.Rows.RemoveAt(i)
        Next
        spd02.MappingProvider("HIKAE").Import(dttSpread)

        ' Same clearing as for spd01, over the same columns.
        For i As Integer = 1 To spd03.Rows.Count - 1
            With spd03
                .Cells(i, 1).Value = String.Empty
                .Cells(i, 2).Value = String.Empty
                .Cells(i, 4).Value = String.Empty
                .Cells(i, 5).Value = String.Empty
                .Cells(i, 7).Value = String.Empty
                .Cells(i, 8).Value = String.Empty
                .Cells(i, 9).Value = String.Empty
                .Cells(i, _SenpatsuNin).Value = String.Empty
            End With
        Next
        ' The table is reused to empty spd04 the same way as spd02.
        dttSpread = spd04.MappingProvider("HIKAE").ExportDataTable
        For i As Integer = dttSpread.Rows.Count - 1 To 0 Step -1
            dttSpread.Rows.RemoveAt(i)
        Next

        spd04.MappingProvider("HIKAE").Import(dttSpread)

        spd01.AutoRedraw = True
        spd02.AutoRedraw = True
        spd03.AutoRedraw = True
        spd04.AutoRedraw = True
    End Sub


    ' ========================================================================== 
    ' ボタンイベント処理　（印刷ボタン押下時の処理）
    ' ========================================================================== 
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        ' The names are crossed: dttHKDT holds spd02 and dttHSDT holds spd04. Each is still
        ' compared with the snapshot taken from the same spread, _DajyunHSDt and _DajyunHKDt
        ' respectively.
        Dim dttSSDT As New DataTable
        Dim dttHKDT As New DataTable
        Dim dttSKDT As New DataTable
        Dim dttHSDT As New DataTable
        dttSSDT = Me.spd01.MappingProvider("SENPATSU").ExportDataTable
        dttHKDT = Me.spd02.MappingProvider("HIKAE").ExportDataTable
        dttSKDT = Me.spd03.MappingProvider("SENPATSU").ExportDataTable
        dttHSDT = Me.spd04.MappingProvider("HIKAE").ExportDataTable
        Select Case Me.CrudMode
            ' In Add mode, printing goes on only when IsSpreadNull returns True for both pairs. A
            ' False from either pair shows I0011.
            Case NC.Fx.Windows.Forms.FxForm.CrudModeArgs.Add
                '主審選発選手表、主審控え選手表、すべてnullの場合出力できません。＝Falseの場合は出力できない
                If Not Me.IsSpreadNull(spd01, spd02) OrElse Not Me.IsSpreadNull(spd03, spd04) Then
                    Me.MessageProvider("I0011").Show()
                    Return
                End If
            ' Row counts are checked first, so the cell loops below can index snapshot rows by i
            ' without running past the end.
            Case NC.Fx.Windows.Forms.FxForm.CrudModeArgs.Modify
                'スプレッドの行数で比較
                If _DajyunSSDt.Rows.Count <> dttSSDT.Rows.Count OrElse
                    _DajyunHSDt.Rows.Count <> dttHKDT.Rows.Count OrElse
                    _DajyunSKDt.Rows.Count <> dttSKDT.Rows.Count OrElse
                    _DajyunHKDt.Rows.Count <> dttHSDT.Rows.Count Then

                    Me.MessageProvider("I0011").Show()
                    Return
                End If

                ' Cells are compared as strings, and each snapshot column is looked up by the
                ' current column's name, so column order does not matter. The first mismatch, for
                ' example an edited cell in row 2 of spd01, shows I0011 and stops.
                For i As Integer = 0 To dttSSDT.Rows.Count - 1
                    For s As Integer = 0 To dttSSDT.Columns.Count - 1
                        If dttSSDT.Rows(i).Item(s).ToString() <> _DajyunSSDt.Rows(i).Item(dttSSDT.Columns(s).ColumnName).ToString() Then

                            Me.MessageProvider("I0011").Show()
                            Return
                        End If
                    Next
                Next

                For i As Integer = 0 To dttHKDT.Rows.Count - 1
                    For s As Integer = 0 To dttHKDT.Columns.Count - 1
                        If dttHKDT.Rows(i).Item(s).ToString() <> _DajyunHSDt.Rows(i).Item(dttHKDT.Columns(s).ColumnName).ToString() Then
                            Me.MessageProvider("I0011").Show()
                            Return
                        End If
                    Next
                Next
                For i As Integer = 0 To dttSKDT.Rows.Count - 1
                    For s As Integer = 0 To dttSKDT.Columns.Count - 1
                        If dttSKDT.Rows(i).Item(s).ToString() <> _DajyunSKDt.Rows(i).Item(dttSKDT.Columns(s).ColumnName).ToString() Then

                            Me.MessageProvider("I0011").Show()
                            Return
                        End If
                    Next
                Next
                For i As Integer = 0 To dttHSDT.Rows.Count - 1
                    For s As Integer = 0 To dttHSDT.Columns.Count - 1
                        If dttHSDT.Rows(i).Item(s).ToString() <> _DajyunHKDt.Rows(i).Item(dttHSDT.Columns(s).ColumnName).ToString() Then

                            Me.MessageProvider("I0011").Show()
                            Return
                        End If
                    Next
                Next
        End Select

        ' Verify runs after the snapshot check. Any other CrudMode skips the Select and reaches
        ' this point directly.
        If Body.Verify(FxBodyMoveEventArgs.Empty) = False Then
            Return
        End If
        Me.Cursor = Cursors.WaitCursor

        Using svc As New SBR007Service
            ' The report is produced for _GameNo with the combo's current text.
            svc.PrintReport(_GameNo, Cmb001.Text)
        End Using

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnKokunai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKokunai.Click

        Using svc As New SBR007Service
            ' The name is a fixed prefix plus the current time as fourteen digits
            ' (yyyyMMddHHmmss). This button skips the snapshot and Verify checks that
            ' btnPrint_Click applies.
            Dim k As String = "スコアカード_国内_" & Date.Now.ToString("yyyyMMddHHmmss") & "】"
            svc.PrintReportScore(_GameNo, "国内", k)


        End Using


    End Sub

    Private Sub btnKokusai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKokusai.Click
        Using svc As New SBR007Service
            Dim k As String = "スコアカード_国際_" & Date.Now.ToString("yyyyMMddHHmmss") & "】"
            ' Same as btnKokunai_Click, passing 国際 and its own prefix.
            svc.PrintReportScore(_GameNo, "国際", k)
        End Using
    End Sub


    ' ========================================================================== 
    ' ボタンイベント処理　（戻るボタン押下時の処理）
    ' ========================================================================== 
    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    ' ========================================================================== 
    ' KEYDOWNイベント処理
    ' ========================================================================== 
    Private Sub SBE006A_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Function keys are routed to buttons passed by position, with Nothing in positions that
        ' have no button.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, btnPrint, btnKokunai, btnKokusai, Nothing, btnBack,
                                                     Nothing, Nothing, Nothing, btnAdd, btnModify, btnDelete, Nothing)
    End Sub

    Private Sub Cmb001_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb001.SelectedIndexChanged
        ' Only the first combo item enables the two score-card buttons. Every other selection
        ' disables them.
        If Cmb001.SelectedIndex = 0 Then
            btnKokunai.Enabled = True
            btnKokusai.Enabled = True
        Else
            btnKokunai.Enabled = False
            btnKokusai.Enabled = False
        End If
    End Sub
End Class
