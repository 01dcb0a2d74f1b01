' Drives the main menu form of a tournament scoring program: it imports record data from an older
' MDB file, trims the current record table down to new records, checks tournament settings before
' opening report forms, and switches among six content panels. Importing takes an order of calls.
' btn1006 must run first, because it creates _SBR016Service and its CnOLD connection. btn1007 then
' opens Transaction around ImportNewRecordData. btn1003 copies the current records, compares
' neighbouring rows that share a key, removes the losing values from a copy and writes the result
' with deleteInsert under the same transaction. Tree selection and the menu buttons both end in
' HiddenPanel, which shows one panel and hides the rest.
Imports NC.Fx.Utilities
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms

Partial Public Class ScoreMenu
    Inherits NCCommonLib.AbsInputForm
#Region "宣言部"
    ''' <summary>
    ''' These values are the Win32 SendMessageTimeout flags (normal, block, abort if hung, no
    ''' timeout if not hung). They are bit values, so they can be combined with Or.
    ''' </summary>
    Public Enum SendMessageTimeoutFlags As system.int32
        SMTO_NORMAL = 0
        SMTO_BLOCK = 1
        SMTO_ABORTIFHUNG = 2
        SMTO_NOTIMEOUTIFNOTHUNG = 8
    End Enum

#End Region

#Region "記録導入"
    ''' <summary>
    ''' 該当大会の最新データを取得する
    ''' </summary>
    ''' <param name="errorMsg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ImportNewRecordData(ByRef errorMsg As String) As Boolean
        ' Returns True on success and False with errorMsg filled on any failure. It reads the
        ' source table through _SBR016Service.CnOLD, so btn1006 must have set that connection
        ' first. Any exception, including a missing connection, is caught and turned into False.
        ' The caller owns Transaction and commits or rolls back based on the result.
        Dim dt As Data.DataTable
        Dim dtOLD As Data.DataTable
        Dim sql As Text.StringBuilder
        Dim i As Integer

        Try
            dtOLD = New Data.DataTable
            dt = New Data.DataTable
            sql = New Text.StringBuilder

            ' The WHERE clause keeps a row when 項目ＩＤ is 200 or 201, or when 記録表示 is neither blank
            ' nor null. For example, ID 105 with a blank display is dropped, while ID 200 with a
            ' blank display is kept. 記録表示 is returned under the name 記録, and the rows come ordered
            ' by 区分, 項目ＩＤ, then newest 試合番号 first.
            With sql
                .AppendLine("SELECT")
                .AppendLine("    区分")
                .AppendLine(",   項目ＩＤ")
                .AppendLine(",   項目")
                .AppendLine(",   記録表示 AS 記録")
                .AppendLine(",   試合番号")
                .AppendLine(",   チーム名１")
                .AppendLine(",   チーム名２")
                .AppendLine(",   先合計")
                .AppendLine(",   後合計")
                .AppendLine(",   イニング")
                .AppendLine(",   年度")
                .AppendLine(",   記録１")
                .AppendLine(",   記録２")
                .AppendLine("FROM")
                .AppendLine("    Ｔ記録今回")
                .AppendLine("WHERE")
                .AppendLine("    NOT(項目ＩＤ <> 200 AND 項目ＩＤ <> 201 AND (LEN(TRIM(記録表示))=0 OR ISNULL(TRIM(記録表示))))")
                .AppendLine("ORDER BY")
                .AppendLine("    区分")
                .AppendLine(",   項目ＩＤ")
                .AppendLine(",   試合番号 DESC")
            End With

            '旧HIBALLのDB接続
            _SBR016Service.cmOLD = _SBR016Service.CnOLD.CreateCommand
            ' DataAdapter.Fill opens the closed CnOLD connection itself and closes it again
            ' afterwards, so no explicit Open is needed here.
            With _SBR016Service.daOLD
                .SelectCommand = New OleDb.OleDbCommand(sql.ToString, _SBR016Service.CnOLD)
                .Fill(dtOLD)
            End With

            ' After the query runs, the filled table must contain a 記録１ column. Without it the
            ' method fails with a fixed message before anything is written.
            Dim d0900Flag As Boolean = False    '旧HIBALLのMDBがTrue:NEWFEEL、False:HIBALL Ver1,Ver2,4thVerは読込
            For i = 0 To dtOLD.Columns.Count - 1
                If dtOLD.Columns(i).ColumnName = "記録１" Then
                    d0900Flag = True
                    Exit For
                End If
            Next
            If d0900Flag = False Then
                errorMsg = "旧HIBALLのMDBは読込めません。"
                Return False
            End If

            ' A separate SBR016Service instance fetches the current records and merges them with
            ' the rows read from the old file. Its writes are passed Transaction, so they commit
            ' or roll back with the caller's transaction.
            Using _service As SBR016Service = New SBR016Service
                dt = _service.GetNewRecord()
                _service.InsertAndUpdateNewRecord(dt, dtOLD, Transaction)
            End Using
        Catch ex As Exception
            ' Only the exception message reaches the caller. btn1007 shows it with E9011 and rolls
            ' back.
            errorMsg = ex.Message
            Return False
        End Try
        Return True

    End Function

#End Region


#Region "txnShiai_Verified"
    Private Sub txnShiai_Verified(ByVal sender As Object, ByVal e As System.EventArgs) Handles txnShiai.Verified
        ' A blank or unparsable game count becomes 0, which gives 0 for both derived limits.
        ' Rows(0) of _TaikaimeiData must exist when this runs.
        Dim iShiaisu As Decimal = StringUtil.ParseDecimal(DirectCast(txnShiai, FxNumericBox).Value, 0)
        ' The check compares against a full-width "１". The at-bat limit is floor(n*21/10) in that
        ' case and floor(n*24/10) otherwise, and the pitching-innings limit is floor(n*7/3) in
        ' both. For n=7 this gives 14 or 16 at-bats and 16 innings. For n=10 it gives 21 or 24
        ' at-bats and 23 innings.
        If _TaikaimeiData.Rows(0)("日本リーグ").ToString.Equals("１") Then
            'チェックボックス「日本リーグ」にチェックが入っている場合
            DirectCast(txnDaseki, FxNumericBox).Value = Math.Floor(iShiaisu * 21 / 10).ToString
            DirectCast(txnTokyu, FxNumericBox).Value = Math.Floor(iShiaisu * 7 / 3).ToString
        Else
            DirectCast(txnDaseki, FxNumericBox).Value = Math.Floor(iShiaisu * 24 / 10).ToString
            DirectCast(txnTokyu, FxNumericBox).Value = Math.Floor(iShiaisu * 7 / 3).ToString
        End If
    End Sub
#End Region

#Region "試合要素印刷"
    Private Sub btnSBR002_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The wait cursor stays up until the modal dialog closes, because ShowDialog blocks until
        ' then.
        Me.Cursor = Cursors.WaitCursor

        Using frm As New SBR002()
            frm.ShowDialog(Me)
        End Using

        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "大会結果報告書印刷"
    Private Sub btnSBR003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR003.Click
        Dim tmpData As Data.DataTable = New Data.DataTable

        Using _Serv As New SBR001Service
            tmpData = _Serv.GetTaikaimeiData()
        End Using

        ' Every failed condition below shows E0111 with the report name and returns without
        ' opening the form. It needs a tournament row in which 試合数, 規定打席 and 規定投球ｲﾆﾝｸﾞ are all
        ' non-empty.
        If tmpData Is Nothing Or tmpData.Rows.Count = 0 Then
            Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
            Exit Sub
        End If
        If Not tmpData Is Nothing AndAlso tmpData.Rows.Count <> 0 Then
            If Not String.IsNullOrEmpty(tmpData.Rows(0)("試合数").ToString) Then
                If String.IsNullOrEmpty(tmpData.Rows(0)("規定打席").ToString) Then
                    Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
                    Exit Sub
                ElseIf String.IsNullOrEmpty(tmpData.Rows(0)("規定投球ｲﾆﾝｸﾞ").ToString) Then
                    Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
                    Exit Sub
                End If
            Else
                Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
                Exit Sub
            End If

            ' These checks compare the values as text, so only the exact string "0" is rejected. A
            ' non-zero game count is required, and with it the two limits must also be non-zero.
            If Not tmpData.Rows(0)("試合数").ToString = "0" Then
                If tmpData.Rows(0)("規定打席").ToString = "0" Then
                    Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
                    Exit Sub
                ElseIf tmpData.Rows(0)("規定投球ｲﾆﾝｸﾞ").ToString = "0" Then
                    Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
                    Exit Sub
                End If
            Else
                Me.MessageProvider.Instance("E0111", "大会結果報告書").Show()
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.WaitCursor
        Using frm As New SBR003()
            ' The inning limit handed to the report comes from the on-screen txnTokyu box, not
            ' from the stored 規定投球ｲﾆﾝｸﾞ. A blank box gives 0.
            frm.KiteiTokyuInning = StringUtil.ParseInteger(DirectCast(txnTokyu, FxNumericBox).Value, 0)
            frm.ShowDialog(Me)
        End Using
        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "記録一覧印刷"
    Private Sub btnSBR004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Cursor = Cursors.WaitCursor

        Using _Serv As New SBR004Service
            ' The same report service is used by both buttons; the only difference is the
            ' argument, "0" here and "1" in btnSBR004_02_Click.
            _Serv.PrintReport("0")
        End Using

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub btnSBR004_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Cursor = Cursors.WaitCursor

        Using _Serv As New SBR004Service
            _Serv.PrintReport("1")
        End Using

        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "打撃・守備・投手記録印刷"
    Private Sub btnSBR015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR015.Click
        Dim tmpData As Data.DataTable = New Data.DataTable

        Using _Serv As New SBR001Service
            tmpData = _Serv.GetTaikaimeiData()
        End Using

        ' These are the same validation rules as the result-report button, with this report's name
        ' in each message.
        If tmpData Is Nothing Or tmpData.Rows.Count = 0 Then
            Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
            Exit Sub
        End If
        If Not tmpData Is Nothing AndAlso tmpData.Rows.Count <> 0 Then
            If Not String.IsNullOrEmpty(tmpData.Rows(0)("試合数").ToString) Then
                If String.IsNullOrEmpty(tmpData.Rows(0)("規定打席").ToString) Then
                    Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
                    Exit Sub
                ElseIf String.IsNullOrEmpty(tmpData.Rows(0)("規定投球ｲﾆﾝｸﾞ").ToString) Then
                    Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
                    Exit Sub
                End If
            Else
                Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
                Exit Sub
            End If

            If Not tmpData.Rows(0)("試合数").ToString = "0" Then
                If tmpData.Rows(0)("規定打席").ToString = "0" Then
                    Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
                    Exit Sub
                ElseIf tmpData.Rows(0)("規定投球ｲﾆﾝｸﾞ").ToString = "0" Then
                    Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
                    Exit Sub
                End If
            Else
                Me.MessageProvider.Instance("E0111", "打撃・守備・投手記録印刷").Show()
                Exit Sub
            End If
        End If

        Me.Cursor = Cursors.WaitCursor
        ' The form is opened only after the settings check passes, with a wait cursor around the
        ' modal dialog.
        Using frm As SBR015 = New SBR015
            frm.ShowDialog(Me)
        End Using
        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "新記録編集/印刷"
    Private Sub btn1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1001.Click
        '今回の記録編集
        Using form As New SBR017()
            ' The form opens modally, owned by this form, and is disposed when it closes.
            form.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn1004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1004.Click
        '新記録の編集
        Using form As New SBR018()
            form.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn1006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1006.Click
        '読込元ファイル選択
        ofd01.Filter = "MDB (*.mdb)|*.mdb"
        ' Cancelling leaves the earlier selection, label and connection as they were.
        If ofd01.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        lbl1004.Text = ofd01.FileName
        ' Each new selection replaces _SBR016Service and its connection. The label keeps the path
        ' that btn1007 checks before importing.
        _SBR016Service = New SBR016Service
        _SBR016Service.CnOLD = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ofd01.FileName)
    End Sub

    Private Sub btn1007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1007.Click
        '読込実行
        If String.IsNullOrEmpty(lbl1004.Text) OrElse Not IO.File.Exists(lbl1004.Text) Then
            ' The import runs only if the label holds the path of a file that still exists.
            Me.MessageProvider.Instance("E9101", "読込元のデータファイルを選択してください。").Show()
            Exit Sub
        End If
        Dim errorMsg As String = ""
        Me.Cursor = Cursors.WaitCursor
        ' The transaction is started here and closed by Commit or Rollback depending on
        ' ImportNewRecordData's result. The cursor is reset before the message is shown.
        Transaction.BeginTransaction()
        If ImportNewRecordData(errorMsg) Then
            Transaction.Commit()
            Me.Cursor = Cursors.Default
            Me.MessageProvider.Instance("I1012").Show()
        Else
            Transaction.Rollback()
            Me.Cursor = Cursors.Default
            Me.MessageProvider.Instance("E9011", errorMsg).Show()
        End If
    End Sub

    Private Sub btn1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1003.Click

        ' If the Q1017 confirmation is not answered OK, I1011 is shown and nothing is changed.
        If Me.MessageProvider.Instance("Q1017").Show <> Windows.Forms.DialogResult.OK Then
            Me.MessageProvider.Instance("I1011").Show()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim dataView As System.Data.DataView
        Dim keyBreakValue As String
        Dim dttmp As System.Data.DataTable
        Dim dtNew As System.Data.DataTable
        Dim dtNewDistinct As System.Data.DataTable
        Dim insertKirokuKyou As String
        Dim i As Integer
        Try
            ' Everything from the copy of the current records to deleteInsert runs in this one
            ' transaction. Any exception reaches the Catch, which rolls it back.
            If (Not Transaction Is Nothing) Then
                Transaction.BeginTransaction()
            End If
            dttmp = New System.Data.DataTable
            dtNew = New System.Data.DataTable()

            ' The current records are inserted first, so that GetNewRecordDistinct, run under the
            ' same transaction, can read them together with the existing data.
            Using _Serv As SBR016Service = New SBR016Service
                '記録今回の値を取得
                dttmp = _Serv.GetNewRecordKonkai()
                '記録今回にデータがある場合2行目から記録今回にコピーする。
                If Not dttmp Is Nothing OrElse dttmp.Rows.Count > 0 Then
                    _Serv.Insert(dttmp, Transaction)
                End If

                dtNewDistinct = _Serv.GetNewRecordDistinct(Transaction)
            End Using
            ' dtNewDistinct stays unchanged and is used only for the comparisons, while losing
            ' rows are filtered out of the copy dtNew. The loop goes from the last row back to the
            ' second, comparing each row with the one above it when 区分, 項目ＩＤ and 項目 all match. IDs
            ' 200 and 201 are never compared, so all their rows are kept.
            keyBreakValue = String.Empty
            'Backup
            dtNew = dtNewDistinct.Copy()

            '比較ロジック　今回と過去を比べる
            For i = dtNewDistinct.Rows.Count - 1 To 1 Step -1
                'キーブレイク
                If dtNewDistinct.Rows(i)("区分").ToString = dtNewDistinct.Rows(i - 1)("区分").ToString _
                    AndAlso dtNewDistinct.Rows(i)("項目ＩＤ").ToString = dtNewDistinct.Rows(i - 1)("項目ＩＤ").ToString _
                    AndAlso dtNewDistinct.Rows(i)("項目").ToString = dtNewDistinct.Rows(i - 1)("項目").ToString Then
                    'ブレイク用
                    keyBreakValue = dtNewDistinct.Rows(i)("項目ＩＤ").ToString
                    '----------------------------------------------------------------------------

                    If keyBreakValue = "200" Then
                        '同記入日にデータが20件ある場合データが残せるように防止処理
                    ElseIf keyBreakValue = "201" Then
                        '同記入日にデータが20件ある場合データが残せるように防止処理
                    Else

                        '2013/06/24 ADD START --------------------------------------------------------------------------
                        If String.IsNullOrEmpty(dtNewDistinct.Rows(i)("記録").ToString.Trim) Then
                            ' A row with a blank current value is never compared, so nothing is
                            ' removed for that pair.
                            Continue For
                        End If
                        '2013/06/24 ADD E N D --------------------------------------------------------------------------

                        insertKirokuKyou = dtNewDistinct.Rows(i - 1)("記録").ToString.Trim

                        ' Each ID group has a fixed comparison type and direction. For 100, 105
                        ' and 205 the smaller value is kept. For 101, 102, 300, 301 and every
                        ' other ID the larger value is kept. Equal values match no case, so both
                        ' rows stay.
                        Select Case keyBreakValue
                            Case "100"
                                ' A blank value in the previous row counts as "00:00". Text that
                                ' Date.Parse cannot read throws, which ends up in the Catch with a
                                ' rollback.
                                If String.IsNullOrEmpty(insertKirokuKyou) Then insertKirokuKyou = "00:00"
                                Select Case True
                                    ' Example: with a previous value of "01:30" and a current
                                    ' value of "01:45", the current value is larger. The filter
                                    ' then drops every dtNew row with this ID whose 記録 is "01:45",
                                    ' leaving "01:30".
                                    Case Date.Parse(dtNewDistinct.Rows(i)("記録").ToString) > Date.Parse(insertKirokuKyou)
                                        '記録の数値が大きい場合
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            ' The filter matches only on 項目ＩＤ and the 記録 text, not
                                            ' on 区分 or 項目. It therefore removes every row holding
                                            ' that value under this ID, and ToTable rebuilds dtNew
                                            ' from the rows that pass.
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & dtNewDistinct.Rows(i)("記録").ToString & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                    Case Date.Parse(dtNewDistinct.Rows(i)("記録").ToString) < Date.Parse(insertKirokuKyou)
                                        '項目ＩＤに該当レコードがある場合で過去のデータと今回のデータの記録に
                                        '数値差があり過去データより今回データの記録が小さい場合
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & insertKirokuKyou & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                End Select
                                'ここにMIN
                            Case "101", "102"
                                ' For these IDs the direction is reversed. When the current time
                                ' is earlier, the current value is removed; when it is later, the
                                ' previous value is removed.
                                If String.IsNullOrEmpty(insertKirokuKyou) Then insertKirokuKyou = "00:00"
                                Select Case True
                                    Case Date.Parse(dtNewDistinct.Rows(i)("記録").ToString) < Date.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & dtNewDistinct.Rows(i)("記録").ToString & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                    Case Date.Parse(dtNewDistinct.Rows(i)("記録").ToString) > Date.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & insertKirokuKyou & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                End Select
                            Case "300", "301"
                                ' A blank previous value counts as "0.000". Double.Parse reads
                                ' both values; for example, a current value of 0.250 against a
                                ' previous value of 0.300 removes the 0.250 rows.
                                If String.IsNullOrEmpty(insertKirokuKyou) Then insertKirokuKyou = "0.000"
                                Select Case True
                                    Case Double.Parse(dtNewDistinct.Rows(i)("記録").ToString) < Double.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & dtNewDistinct.Rows(i)("記録").ToString & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                    Case Double.Parse(dtNewDistinct.Rows(i)("記録").ToString) > Double.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & insertKirokuKyou & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                End Select
                            Case "105", "205"
                                ' Whole-number comparison in which the smaller value survives. For
                                ' example, a current value of 3 against a previous value of 5
                                ' removes the rows with 5.
                                If String.IsNullOrEmpty(insertKirokuKyou) Then insertKirokuKyou = "0"
                                Select Case True
                                    Case Integer.Parse(dtNewDistinct.Rows(i)("記録").ToString) > Integer.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & dtNewDistinct.Rows(i)("記録").ToString & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                    Case Integer.Parse(dtNewDistinct.Rows(i)("記録").ToString) < Integer.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & insertKirokuKyou & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                End Select
                            Case Else

                                ' This is the default for any other ID: whole numbers, with the
                                ' larger value kept. For example, a current value of 12 against a
                                ' previous value of 15 removes the rows with 12. Non-integer text
                                ' throws and rolls everything back.
                                If String.IsNullOrEmpty(insertKirokuKyou) Then insertKirokuKyou = "0"
                                Select Case True
                                    Case Integer.Parse(dtNewDistinct.Rows(i)("記録").ToString) < Integer.Parse(insertKirokuKyou)
                                        '数値のデータを比較している
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & dtNewDistinct.Rows(i)("記録").ToString & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                    Case Integer.Parse(dtNewDistinct.Rows(i)("記録").ToString) > Integer.Parse(insertKirokuKyou)
                                        dataView = dtNew.DefaultView
                                        With dataView
                                            .RowFilter = "NOT(項目ＩＤ ='" & keyBreakValue & "' AND 記録 = '" & insertKirokuKyou & "')"
                                        End With
                                        dtNew = dataView.ToTable
                                End Select
                        End Select
                    End If
                End If
            Next
            ' An empty result shows E0108, rolls the transaction back and returns before deleteInsert,
            ' so nothing is written or committed.
            If dtNew Is Nothing OrElse dtNew.Rows.Count = 0 Then
                ' Exiting here also skips the I1012 success message.
                Me.MessageProvider.Instance("E0108").Show()
                Transaction.Rollback()
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                ' Sorting the view and materializing it with ToTable writes the rows in 区分 and ID
                ' order. Clearing RowFilter makes sure every remaining row is included.
                dataView = dtNew.DefaultView()
                dataView.Sort = "区分, 項目ID"
                dataView.RowFilter = ""
                dtNew = dataView.ToTable()
                Using _Serv2 As SBR016Service = New SBR016Service

                    ' deleteInsert receives the filtered table under the open transaction, and the
                    ' commit follows only after it returns without an exception.
                    _Serv2.deleteInsert(dtNew, Transaction)
                End Using
                Transaction.Commit()
            End If

            Me.Cursor = Cursors.Default
            Me.MessageProvider.Instance("I1012").Show()
            Exit Sub
        Catch ex As Exception
            ' The error message is shown before the rollback. The cursor is reset on this path as
            ' well.
            Me.MessageProvider.Instance("E9011", ex.Message).Show()
            If (Not Transaction Is Nothing) Then
                Transaction.Rollback()
            End If
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
#End Region

#Region "画面切替"
    Private Sub btnKirikae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKirikae.Click
        '切り替えボタン
        If SplitContainer1.Panel1Collapsed = True Then
            ' Each click flips SplitContainer1's first panel between collapsed and shown.
            SplitContainer1.Panel1Collapsed = False
        Else
            SplitContainer1.Panel1Collapsed = True
        End If
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        '選択したノードのパネルを表示する
        Select Case e.Node.Name
            ' The keys are node Names, while GetNodes searches by node Text. The "windmill" and
            ' "大会結果報告書" nodes refresh the summary before showing their panel. Names not listed
            ' here change nothing.
            Case "windmill"
                RefreshSummary()
                HiddenPanel(1)
            Case "大会準備"
                HiddenPanel(2)
            Case "試合成績"
                HiddenPanel(3)
            Case "大会結果報告書"
                RefreshSummary()
                HiddenPanel(4)
            Case "新記録編集/印刷"
                HiddenPanel(5)
            Case "データ操作"
                HiddenPanel(6)
        End Select
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub bgWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        ' The report instance is created and disposed right away, and nothing from it is kept.
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR004Report
        report.Dispose()
    End Sub

    Private Sub btn105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn105.Click

        ' Selecting the node raises AfterSelect, which may call HiddenPanel too. Calling it here
        ' as well shows panel 1 even when no node has the Text "HOME".
        GetNodes("HOME")
        HiddenPanel(1)

    End Sub

    Private Sub btn101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn101.Click

        GetNodes("大会準備")
        HiddenPanel(2)

    End Sub

    Private Sub btn102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn102.Click

        GetNodes("試合成績")
        HiddenPanel(3)

    End Sub

    Private Sub btn103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn103.Click

        GetNodes("大会結果報告書")
        HiddenPanel(4)

    End Sub

    Private Sub btn106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn106.Click

        GetNodes("新記録編集/印刷")
        HiddenPanel(5)

    End Sub

    '2013/05/20 ADD START -------------------------------------------------------------------------------

    Private Sub btn104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn104.Click

        GetNodes("データ操作")
        HiddenPanel(6)

    End Sub

    '2013/05/20 ADD E N D -------------------------------------------------------------------------------

    Private Sub GetNodes(ByVal iNodeText As String)

        ' Picks the first node, in depth-first order, whose Text equals the argument. If nothing
        ' matches, the selection and focus are left unchanged.
        Dim tn As TreeNode
        For Each tn In GetAllNodes(TreeView1.Nodes)
            If tn.Text = iNodeText Then
                TreeView1.SelectedNode = tn
                TreeView1.Focus()
                Exit For
            End If
        Next

    End Sub

    Private Function GetAllNodes(ByVal Nodes As TreeNodeCollection) As ArrayList

        ' The function's own name is the result variable. Each node is added before its children,
        ' and the recursion flattens every level into one list.
        GetAllNodes = New ArrayList

        Dim CurrentNode As TreeNode
        For Each CurrentNode In Nodes
            GetAllNodes.Add(CurrentNode)
            If (CurrentNode.GetNodeCount(False) > 0) Then
                GetAllNodes.AddRange(GetAllNodes(CurrentNode.Nodes))
            End If
        Next

    End Function

    Private Sub HiddenPanel(ByVal PanelNO As Integer)
        '指定したパネルを表示し、それ以外のパネルを非表示にする
        If PanelNO = 1 Then

            'HOMEタブ
            SplitContainer1.Panel2.BackColor = Color.White

            ' Each branch makes exactly one panel visible and docks it to the top. It hides the
            ' other five and sets their Dock to None so they take no layout space, then sets a
            ' background colour and focuses Panel2. Numbers outside 1 to 6 change nothing.
            Me.FxPanelTOP.Visible = True
            Me.FxPanelTOP.Dock = DockStyle.Top
            Me.PanelREADY.Visible = False
            Me.PanelREADY.Dock = DockStyle.None
            Me.PanelGAME.Visible = False
            Me.PanelGAME.Dock = DockStyle.None
            Me.pnlResult.Visible = False
            Me.pnlResult.Dock = DockStyle.None
            Me.FXPanelKiroku.Visible = False
            Me.FXPanelKiroku.Dock = DockStyle.None
            Me.PanelDATA.Visible = False
            Me.PanelDATA.Dock = DockStyle.None

            'フォーカスの設定
            Me.Panel2.Focus()

        ElseIf PanelNO = 2 Then

            '大会準備タブ
            SplitContainer1.Panel2.BackColor = Color.LavenderBlush

            ' Number 2 shows the preparation panel on a LavenderBlush background.
            Me.PanelREADY.Visible = True
            Me.PanelREADY.Dock = DockStyle.Top
            Me.FxPanelTOP.Visible = False
            Me.FxPanelTOP.Dock = DockStyle.None
            Me.PanelGAME.Visible = False
            Me.PanelGAME.Dock = DockStyle.None
            Me.pnlResult.Visible = False
            Me.pnlResult.Dock = DockStyle.None
            Me.FXPanelKiroku.Visible = False
            Me.FXPanelKiroku.Dock = DockStyle.None
            Me.PanelDATA.Visible = False
            Me.PanelDATA.Dock = DockStyle.None

            'フォーカスの設定
            Me.Panel2.Focus()

        ElseIf PanelNO = 3 Then

            '試合成績タブ
            SplitContainer1.Panel2.BackColor = Color.FromArgb(CType(204, Byte), CType(204, Byte), CType(255, Byte))

            ' Number 3 shows the game panel on a light violet background built from RGB 204, 204,
            ' 255.
            Me.PanelGAME.Visible = True
            Me.PanelGAME.Dock = DockStyle.Top
            Me.FxPanelTOP.Visible = False
            Me.FxPanelTOP.Dock = DockStyle.None
            Me.PanelREADY.Visible = False
            Me.PanelREADY.Dock = DockStyle.None
            Me.pnlResult.Visible = False
            Me.pnlResult.Dock = DockStyle.None
            Me.FXPanelKiroku.Visible = False
            Me.FXPanelKiroku.Dock = DockStyle.None
            Me.PanelDATA.Visible = False
            Me.PanelDATA.Dock = DockStyle.None

            'フォーカスの設定
            Me.Panel2.Focus()

        ElseIf PanelNO = 4 Then

            '大会結果報告書
            SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow

            ' Number 4 shows the result panel on a LightGoldenrodYellow background.
            Me.pnlResult.Visible = True
            Me.pnlResult.Dock = DockStyle.Top
            Me.FxPanelTOP.Visible = False
            Me.FxPanelTOP.Dock = DockStyle.None
            Me.PanelREADY.Visible = False
            Me.PanelREADY.Dock = DockStyle.None
            Me.PanelGAME.Visible = False
            Me.PanelGAME.Dock = DockStyle.None
            Me.FXPanelKiroku.Visible = False
            Me.FXPanelKiroku.Dock = DockStyle.None
            Me.PanelDATA.Visible = False
            Me.PanelDATA.Dock = DockStyle.None

            'フォーカスの設定
            Me.Panel2.Focus()

        ElseIf PanelNO = 5 Then

            '新記録編集/印刷
            SplitContainer1.Panel2.BackColor = Color.LightBlue

            ' Number 5 shows the record panel on a LightBlue background.
            Me.FXPanelKiroku.Visible = True
            Me.FXPanelKiroku.Dock = DockStyle.Top
            Me.FxPanelTOP.Visible = False
            Me.FxPanelTOP.Dock = DockStyle.None
            Me.PanelREADY.Visible = False
            Me.PanelREADY.Dock = DockStyle.None
            Me.PanelGAME.Visible = False
            Me.PanelGAME.Dock = DockStyle.None
            Me.pnlResult.Visible = False
            Me.pnlResult.Dock = DockStyle.None
            Me.PanelDATA.Visible = False
            Me.PanelDATA.Dock = DockStyle.None

            'フォーカスの設定
            Me.Panel2.Focus()

        ElseIf PanelNO = 6 Then

            'データ操作タブ
            SplitContainer1.Panel2.BackColor = Color.Honeydew

            ' Number 6 shows the data panel on a Honeydew background.
            Me.PanelDATA.Visible = True
            Me.PanelDATA.Dock = DockStyle.Top
            Me.FxPanelTOP.Visible = False
            Me.FxPanelTOP.Dock = DockStyle.None
            Me.PanelREADY.Visible = False
            Me.PanelREADY.Dock = DockStyle.None
            Me.PanelGAME.Visible = False
            Me.PanelGAME.Dock = DockStyle.None
            Me.pnlResult.Visible = False
            Me.pnlResult.Dock = DockStyle.None
            Me.FXPanelKiroku.Visible = False
            Me.FXPanelKiroku.Dock = DockStyle.None

            'フォーカスの設定
            Me.Panel2.Focus()

        End If

    End Sub

#End Region

#Region "データチェック"
    ''' <summary>
    ''' The Verifing event of FXPanelKiroku reaches this handler, but the body is empty, so e.Cancel
    ''' keeps whatever value it arrived with.
    ''' </summary>
    Private Sub FXPanelKiroku_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FXPanelKiroku.Verifing

    End Sub
#End Region

    Private Sub btn07_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn07.Click

    End Sub
End Class
