' Moves imported spreadsheet data into the database, one table at a time, and also reads and
' clears those tables. Each merge method takes three things: the rows the caller already read
' through the matching Get method (dt), the imported rows (importDt) and a processing code
' (syoriKbn). It compares key columns as strings, then inserts the rows that have no match and
' updates or skips the rows that do. Every method opens its own DAO in a Using block, passes the
' caller's FxTransaction to it when one is given, and disposes the DAO before returning. Imported
' rows are normalised in place, so the caller's importDt is changed by the merge methods.
Imports NC.Fx.Data
''' <summary>
''' No method here commits or rolls back. Everything written through the FxTransaction passed in
''' stands or falls with whatever the caller later does to that transaction.
''' </summary>
Public Class SBB007Service
    Implements IDisposable

    ' Fields
    Public CnOLD As OleDb.OleDbConnection
    Public cmOLD As New OleDb.OleDbCommand
    Public daOLD As New OleDb.OleDbDataAdapter
    Public txOLD As OleDb.OleDbTransaction

#Region "Method"

    '********************************************************************************
    '機能      : テーブルデータを全部消す
    '引数      : tblNM       対象テーブル名
    '            resetField  オートナンバー値のカラム
    '            tran        トランザクション
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub delete(ByVal tblNM As String, ByVal resetField As String, ByVal tran As FxTransaction)
        ' Clears tblNM through the import DAO on the caller's transaction. When a column name is
        ' given, it then resets that table's autonumber in the same Using scope.
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            ' An empty resetField means the table has no autonumber to reset, so the reset call is
            ' skipped entirely.
            If Not resetField = String.Empty Then
                Using dao1 As New Dao_Import
                    dao.ResetAutoNumber(tblNM, resetField)
                End Using
            End If
        End Using

    End Sub

    '********************************************************************************
    '機能: オートナンバー(登録No)の値をSeed値に戻す
    '引数: <I>tblNM     対象テーブル名
    '      <I>columnNM  オートナンバー値のカラム
    '戻値: 0     : 正常終了
    '      0以外 : エラー  
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function ResetAutoNumber(ByVal tblNM As String, ByVal columnNM As String, ByVal tran As FxTransaction) As Integer
        ' Holds the DAO's status code. The header treats 0 as normal termination.
        Dim aRet As Integer
        Using dao As New Dao_Import(tran)
            ' The DAO result is returned unchanged, so any non-zero error code reaches the caller
            ' as is.
            aRet = dao.ResetAutoNumber(tblNM, columnNM)
        End Using
        Return aRet
    End Function

    '********************************************************************************
    '機能      : 全ての会場情報(KAIJYO)をデータテーブルに取得する
    '引数      : tran  トランザクション
    '返り値    : データテーブル
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Function GetStadiumList(ByVal tran As FxTransaction) As DataTable
        Dim aDt As DataTable
        ' The table is read inside the caller's transaction, so rows written earlier in that
        ' transaction are visible to the later merge.
        Using dao As New Dao_KAIJYO(tran)
            aDt = dao.FillAll()
        End Using
        Return aDt

    End Function

    '********************************************************************************
    '機能      : 会場情報(KAIJYO)を新規登録、更新する
    '引数      : syoriKbn  処理区分
    '            dt        DBから取得した会場情報(KAIJYO)データテーブル
    '            importDt  インポートした会場情報(KAIJYO)データテーブル
    '戻り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateStadium(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        ' Clone copies only the column layout of the import table and no rows. This empty table is
        ' reused as a one-row buffer for every insert.
        Dim aInsert As DataTable = importDt.Clone
        ' Without this column, ImportRow copies every imported column except the venue number.
        ' InsertAll therefore never receives a venue number, while Update below still gets the
        ' full imported row.
        aInsert.Columns.Remove("会場番号")

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1

        ' One DAO serves the whole loop, so every insert and update in this call shares the
        ' caller's transaction.
        Using dao As New Dao_KAIJYO(tran)

            ' Each imported row is checked against every row of dt in a nested scan. Rows inserted
            ' earlier in this loop are not added to dt, so two imported rows with the same name
            ' are both inserted.
            For Each rowIMPORT As DataRow In importDt.Rows

                For Each row As DataRow In dt.Rows
                    ' Venue name is the only key, compared as exact strings. "Arena" and "Arena "
                    ' differ, and a DBNull name on both sides matches because each becomes "".
                    If rowIMPORT("会場名").ToString = row("会場名").ToString Then
                        ' A syoriKbn of "1" sets flag 2, which updates the matched row. Any other
                        ' value sets 0, which no Case below handles, so the matched imported row
                        ' is silently skipped.
                        If syoriKbn = "1" Then
                            '上書きの場合
                            insertOrUpdateFlg = 2
                        Else
                            '追加の場合
                            insertOrUpdateFlg = 0
                        End If

                        ' The first matching database row decides the flag. Later duplicates in dt
                        ' are never looked at.
                        Exit For
                    End If
                Next
                ' Flag 1 (no match) inserts, flag 2 (match while overwriting) updates, and flag 0
                ' (match while adding) does nothing.
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        aInsert.Clear()
                        ' Clearing before ImportRow keeps exactly one row in the buffer, so
                        ' InsertAll writes only the current imported row. ImportRow fills only the
                        ' columns the buffer still has.
                        aInsert.ImportRow(rowIMPORT)
                        dao.InsertAll(aInsert)


                    ' The update receives the imported row itself, including its venue number
                    ' column.
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(rowIMPORT)

                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next

        End Using

    End Sub

    '********************************************************************************
    '機能: 審判記録員情報をデータテーブルに取得する
    '引数: kbnCd 区分コード
    '      trn   トランザクション
    '戻値: DataTable
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function GetJudgmentScorerAnnouncerList(ByVal kbnCd As String, ByVal trn As FxTransaction) As DataTable
        Dim aDt As DataTable
        Using dao As New Dao_SHINPAN_KIROKUIN(trn)
            aDt = dao.FillByKbnCd(kbnCd)
        End Using
        Return aDt

    End Function

    '********************************************************************************
    '機能：  審判記録員情報を新規登録、更新する
    '引数：  syoriKbn  処理区分
    '        dt        DBから取得した審判記録員情報データテーブル
    '        importDt  インポートした審判記録員情報データテーブル
    '        tran      トランザクション
    '戻り値:    なし
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateJudgmentScorerAnnouncer(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1
        ' One DAO on the caller's transaction handles every row of this import.
        Using dao As New Dao_SHINPAN_KIROKUIN(tran)

            ' The normalisation below writes back into importDt, so the caller sees the corrected
            ' codes and display orders after this call.
            For Each rowIMPORT As DataRow In importDt.Rows

                '空やから数値にする
                If Not IsNumeric(rowIMPORT("区分コード").ToString) Then
                    ' A blank or non-numeric category code becomes "1" before matching. An
                    ' imported row with an empty code therefore matches existing category-1
                    ' entries with the same name.
                    rowIMPORT("区分コード") = "1"
                End If
                ' Scratch target for TryParse. Only the success or failure of the parse is used.
                Dim tempInt As Integer = 0
                If Not IsNumeric(rowIMPORT("表示順").ToString) Then

                    ' Any value that fails IsNumeric also fails Integer.TryParse, so every
                    ' non-numeric display order reaches this line and becomes "0".
                    If Integer.TryParse(rowIMPORT("表示順").ToString, tempInt) = False Then
                        rowIMPORT("表示順") = "0"
                    End If

                End If

                '数値じゃない時は０にする ちゃんと数値かチェックする　エクセルは小数点が入っている
                If Integer.TryParse(rowIMPORT("表示順").ToString, tempInt) = False Then
                    ' This catches values that IsNumeric accepts but that are not plain integers.
                    ' For example, Excel's "3.0" or "1,000" pass IsNumeric, yet Integer.TryParse
                    ' with default styles rejects them, so they become "0". After this step,
                    ' Integer.Parse on the display order below cannot fail.
                    rowIMPORT("表示順") = "0"
                End If

                ' The match needs both category code and name. The same name under two codes
                ' counts as two different people.
                For Each row As DataRow In dt.Rows
                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("区分コード").ToString = row("区分コード").ToString Then
                        If rowIMPORT("審判・記録員名").ToString = row("審判・記録員名").ToString Then
                            ' As in the other merges, "1" updates a match and any other code
                            ' leaves the match untouched.
                            If syoriKbn = "1" Then
                                '上書きの場合
                                insertOrUpdateFlg = 2
                            Else
                                '追加の場合
                                insertOrUpdateFlg = 0
                            End If

                            ' Stops at the first database row with the same code and name.
                            Exit For
                        End If
                    End If
                Next

                ' Only flag 1 inserts. Flag 0 falls through with no action, so adding never
                ' changes an existing person.
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        Try
                            ' Errors from either Integer.Parse or the insert are caught here and
                            ' thrown again, so the import does not commit without this row.
                            dao.Insert(Integer.Parse(rowIMPORT("区分コード").ToString), rowIMPORT("審判・記録員名").ToString, rowIMPORT("仮名").ToString, Integer.Parse(rowIMPORT("表示順").ToString), rowIMPORT("審判記録員英語表記").ToString)
                        Catch ex As Exception
                            ' A bare Throw rethrows the original exception with its stack trace
                            ' intact.
                            Throw
                        End Try
                    ' The update receives the normalised row, so a defaulted code of "1" or a
                    ' display order of "0" is what gets written.
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(rowIMPORT)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next

        End Using

    End Sub

    '********************************************************************************
    '機能: チーム情報をデータテーブルに全て取得する
    '引数: tran トランザクション
    '戻値: DataTable
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function GetTeamList(ByVal trn As FxTransaction) As DataTable
        Dim aDt As DataTable
        Using dao As New Dao_TEAM(trn)
            aDt = dao.FillAll()
        End Using
        Return aDt

    End Function

    '********************************************************************************
    '機能: チーム情報を更新する
    '引数: syoriKbn:処理区分,dt=DBから取得したチーム情報を持っているテーブル、importDt=インポートしたチーム情報を持っているテーブル
    '戻値: なし
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateTeam(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1
        ' The team DAO is bound to the caller's transaction for every insert and update below.
        Using dao As New Dao_TEAM(tran)

            For Each rowIMPORT As DataRow In importDt.Rows

                '空やから数値にする
                If Not IsNumeric(rowIMPORT("チーム番号").ToString) Then
                    ' A blank or non-numeric team number becomes "0". Such a row matches an
                    ' existing team 0, or is inserted as team 0.
                    rowIMPORT("チーム番号") = "0"
                End If
                ' Team numbers are compared as strings. An imported "01" does not match a stored
                ' 1, whose ToString is "1", so that row is inserted instead of updated.
                For Each row As DataRow In dt.Rows
                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("チーム番号").ToString = row("チーム番号").ToString Then

                        If syoriKbn = "1" Then
                            '上書きの場合
                            insertOrUpdateFlg = 2
                        Else
                            '追加の場合
                            insertOrUpdateFlg = 0
                        End If

                        Exit For
                    End If
                Next
                Select Case insertOrUpdateFlg
                    ' IsNumeric lets values such as "2.5" through, and Integer.Parse then throws a
                    ' FormatException. Nothing catches it here, so it goes to the caller mid-loop,
                    ' with earlier rows already written in the transaction.
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        dao.Insert(Integer.Parse(rowIMPORT("チーム番号").ToString), rowIMPORT("チーム名").ToString, rowIMPORT("都道府県").ToString, rowIMPORT("チーム名英語表記").ToString)
                    ' The same parsed team number is passed to both of the first two Update
                    ' parameters.
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(Integer.Parse(rowIMPORT("チーム番号").ToString), Integer.Parse(rowIMPORT("チーム番号").ToString), rowIMPORT("チーム名").ToString, rowIMPORT("都道府県").ToString, rowIMPORT("チーム名英語表記").ToString)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next
        End Using
    End Sub

    '********************************************************************************
    '機能      : 選手情報をデータテーブルに全て取得する
    '引数      : tran トランザクション
    '返り値    : データテーブル
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Function GetPlayerList(ByVal trn As FxTransaction) As DataTable
        Dim aDt As DataTable
        Using dao As New Dao_SENSHU(trn)
            aDt = dao.FillAll()
        End Using
        Return aDt

    End Function

    '********************************************************************************
    '機能      : 選手情報を更新する
    '引数      : syoriKbn:処理区分,dt=DBから取得した選手情報を持っているテーブル、importDt=インポートした選手情報を持っているテーブル
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdatePlayer(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1

        ' One player DAO on the caller's transaction serves the whole loop.
        Using dao As New Dao_SENSHU(tran)

            For Each rowIMPORT As DataRow In importDt.Rows
                ' Trimming comes first, so " 12 " is later seen as the numeric "12" rather than
                ' being discarded.
                rowIMPORT("通算成績番号") = Trim(rowIMPORT("通算成績番号").ToString)
                If rowIMPORT("通算成績番号").ToString = "" Then
                    ' A blank career-record number is stored in the row as DBNull instead of "".
                    rowIMPORT("通算成績番号") = DBNull.Value
                End If
                '空やから数値にする
                If Not IsNumeric(rowIMPORT("チーム番号").ToString) Then
                    ' A non-numeric team number becomes "0", which keeps the Integer.Parse calls
                    ' below from failing on blanks.
                    rowIMPORT("チーム番号") = "0"
                End If

                If Not IsNumeric(rowIMPORT("通算成績番号").ToString) Then
                    ' Any remaining non-numeric career number, such as "A1", also becomes DBNull.
                    ' A value already set to DBNull above reads as "" here and is set to DBNull
                    ' again.
                    rowIMPORT("通算成績番号") = DBNull.Value
                End If


                ' A player is identified by team number plus uniform number, both compared as
                ' strings. "7" and "07" are different players.
                For Each row As DataRow In dt.Rows
                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("チーム番号").ToString = row("チーム番号").ToString Then
                        If rowIMPORT("背番号").ToString = row("背番号").ToString Then
                            ' "1" updates the matched player. Any other code leaves the matched
                            ' player as stored.
                            If syoriKbn = "1" Then
                                '上書きの場合
                                insertOrUpdateFlg = 2
                            Else
                                '追加の場合
                                insertOrUpdateFlg = 0
                            End If

                            ' The first matching team-and-number pair decides the flag.
                            Exit For
                        End If
                    End If
                Next
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        Try
                            ' A DBNull career number reaches the DAO as "" through ToString. Parse
                            ' or insert errors are passed on to the caller.
                            dao.Insert(Integer.Parse(rowIMPORT("チーム番号").ToString), rowIMPORT("背番号").ToString, rowIMPORT("選手名").ToString, rowIMPORT("仮名").ToString, rowIMPORT("通算成績番号").ToString, rowIMPORT("打方").ToString, rowIMPORT("FirstName").ToString, rowIMPORT("LastName").ToString)
                        Catch ex As Exception
                            Throw
                        End Try

                    ' Same argument list as the insert. A DBNull career number reaches Update as
                    ' "" through ToString.
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(Integer.Parse(rowIMPORT("チーム番号").ToString), rowIMPORT("背番号").ToString, rowIMPORT("選手名").ToString, rowIMPORT("仮名").ToString, rowIMPORT("通算成績番号").ToString, rowIMPORT("打方").ToString, rowIMPORT("FirstName").ToString, rowIMPORT("LastName").ToString)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next

        End Using

    End Sub

    '********************************************************************************
    '機能      : 試合情報をデータテーブルに全て取得する
    '引数      : trn トランザクション
    '返り値    : データテーブル
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Function GetGameInfoList(Optional ByVal trn As FxTransaction = Nothing) As DataTable
        Dim aDt As DataTable
        ' When a transaction is given, the read sees uncommitted writes made in it. When it is
        ' Nothing, the DAO is built with no transaction.
        If Not trn Is Nothing Then
            Using dao As New Dao_SHIAI_JYOHO(trn)
                aDt = dao.FillAll()
            End Using
        Else
            Using dao As New Dao_SHIAI_JYOHO()
                aDt = dao.FillAll()
            End Using
        End If

        Return aDt

    End Function

    '********************************************************************************
    '機能      : 試合情報を更新する
    '引数      : syoriKbn:処理区分,dt=DBから取得した試合情報を持っているテーブル、importDt=インポートした試合情報を持っているテーブル
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateGameInfo(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1

        ' Game rows are inserted and updated through one DAO on the caller's transaction.
        Using dao As New Dao_SHIAI_JYOHO(tran)

            For Each rowIMPORT As DataRow In importDt.Rows

                ' Non-numeric team numbers for either side and a non-numeric tiebreaker value
                ' become DBNull rather than a default number. A blank cell is then stored as null,
                ' not as 0.
                If Not IsNumeric(rowIMPORT("先攻チーム番号").ToString) Then
                    rowIMPORT("先攻チーム番号") = DBNull.Value
                End If
                If Not IsNumeric(rowIMPORT("後攻チーム番号").ToString) Then
                    rowIMPORT("後攻チーム番号") = DBNull.Value
                End If
                If Not IsNumeric(rowIMPORT("試合タイブレーカー").ToString) Then
                    rowIMPORT("試合タイブレーカー") = DBNull.Value
                End If
                ' Only the game number is compared. Its string form must match exactly, so "1" and
                ' "001" are different games.
                For Each row As DataRow In dt.Rows
                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("試合番号").ToString = row("試合番号").ToString Then
                        If syoriKbn = "1" Then
                            '上書きの場合
                            insertOrUpdateFlg = 2
                        Else
                            '追加の場合
                            insertOrUpdateFlg = 0
                        End If

                        Exit For
                    End If
                Next
                Select Case insertOrUpdateFlg
                    ' The whole imported row is passed to the DAO, including the DBNull values set
                    ' above.
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        dao.Insert(rowIMPORT)
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(rowIMPORT)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next
        End Using
    End Sub

    '********************************************************************************
    '機能      : 打者保持情報（ＤＡ順序表）をデータテーブルに全て取得する
    '引数      : trn トランザクション
    '返り値    : データテーブル
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Function GetBattingOrderList(ByVal trn As FxTransaction) As DataTable
        Dim aDt As DataTable
        Using dao As New Dao_TDAJYUNHYO(trn)
            aDt = dao.FillAll()
        End Using
        Return aDt

    End Function

    '********************************************************************************
    '機能      : 打者保持情報（ＤＡ順序表）を更新する
    '引数      : syoriKbn:処理区分,dt=DBから取得した打者保持情報を持っているテーブル、importDt=インポートした打者保持情報を持っているテーブル
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateBattingOrderList(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)
        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1
        ' Used for both the insert and the two-step update below, all inside the caller's
        ' transaction.
        Using dao As New Dao_TDAJYUNHYO(tran)

            For Each rowIMPORT As DataRow In importDt.Rows
                ' The key is the game number alone. If dt holds several rows for one game, the
                ' first one decides, and every imported row for that game is then updated or
                ' skipped in the same way.
                For Each row As DataRow In dt.Rows

                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("試合番号").ToString = row("試合番号").ToString Then
                        If syoriKbn = "1" Then
                            '上書きの場合
                            insertOrUpdateFlg = 2
                        Else
                            '追加の場合
                            insertOrUpdateFlg = 0
                        End If

                        Exit For
                    End If
                Next
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        dao.Insert(rowIMPORT)
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.UpdateS(rowIMPORT)
                        dao.UpdateK(rowIMPORT)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next

        End Using

    End Sub

    '********************************************************************************
    '機能      : 用例つき打者保持情報（ＤＡ順序表）をデータテーブルに全て取得する
    '引数      : trn トランザクション
    '返り値    : データテーブル
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Function GetBattingOrderListSub(ByVal trn As FxTransaction) As DataTable
        Dim aDt As DataTable
        Using dao As New Dao_TDAJYUNHYO(trn)
            aDt = dao.FillAllSub()
        End Using
        Return aDt

    End Function

    '********************************************************************************
    '機能      : 用例つき打者保持情報（ＤＡ順序表）を更新する
    '引数      : syoriKbn:処理区分,dt=DBから取得したデータテーブル、importDt=インポートしたデータテーブル
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateBattingOrderListSub(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)
        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1
        ' Same flow as the batting-order merge, but through the Sub variants of the DAO calls.
        Using dao As New Dao_TDAJYUNHYO(tran)

            For Each rowIMPORT As DataRow In importDt.Rows
                ' Matching is again by game number only, with the first hit in dt deciding the
                ' flag.
                For Each row As DataRow In dt.Rows

                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("試合番号").ToString = row("試合番号").ToString Then
                        If syoriKbn = "1" Then
                            '上書きの場合
                            insertOrUpdateFlg = 2
                        Else
                            '追加の場合
                            insertOrUpdateFlg = 0
                        End If

                        Exit For
                    End If
                Next
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        dao.InsertSub(rowIMPORT)
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.UpdateSubS(rowIMPORT)
                        dao.UpdateSubK(rowIMPORT)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next

        End Using

    End Sub

    '********************************************************************************
    '機能      : 試合中選手成績をデータテーブルに全て取得する
    '引数      : trn トランザクション
    '返り値    : データテーブル
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Function GetRecordList(Optional ByVal trn As FxTransaction = Nothing) As DataTable
        Dim aDt As DataTable
        ' With no transaction the DAO is created without one, so the read sees only data already
        ' visible outside any open transaction.
        If Not trn Is Nothing Then
            Using dao As New Dao_SENSHU_SEISEKI(trn)
                aDt = dao.FillAll()
            End Using
        Else
            Using dao As New Dao_SENSHU_SEISEKI()
                aDt = dao.FillAll()
            End Using
        End If
        Return aDt

    End Function

    '********************************************************************************
    '機能      : 試合中選手成績を更新する
    '引数      : syoriKbn:処理区分,dt=DBから取得した選手成績を持っているテーブル、importDt=インポートした選手成績を持っているテーブル
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateRecord(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1
        ' The record DAO on the caller's transaction handles the whole merge.
        Using dao As New Dao_SENSHU_SEISEKI(tran)

            For Each rowIMPORT As DataRow In importDt.Rows
                ' A record is keyed by game number, team number, category and uniform number, all
                ' compared as strings. It counts as matched only when all four agree.
                For Each row As DataRow In dt.Rows

                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("試合番号").ToString = row("試合番号").ToString Then
                        If rowIMPORT("チーム番号").ToString = row("チーム番号").ToString Then
                            If rowIMPORT("区分").ToString = row("区分").ToString Then
                                If rowIMPORT("背番号").ToString = row("背番号").ToString Then
                                    ' "1" updates the matched record, and any other code skips it.
                                    If syoriKbn = "1" Then
                                        '上書きの場合
                                        insertOrUpdateFlg = 2
                                    Else
                                        '追加の場合
                                        insertOrUpdateFlg = 0
                                    End If

                                    Exit For
                                End If
                            End If
                        End If
                    End If
                Next
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        dao.Insert(rowIMPORT)
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(rowIMPORT)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next
        End Using
    End Sub

    '********************************************************************************
    '機能: 速報項目をデータテーブルに全て取得する
    '引数: なし
    '戻値: データテーブル
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function GetBreakingNewsList() As DataTable
        Dim aDt As DataTable
        ' This read has no transaction parameter, so it does not see uncommitted changes made
        ' through a caller's transaction.
        Using dao As New Dao_SOKUHO
            aDt = dao.FillAll()
        End Using
        Return aDt

    End Function


    '********************************************************************************
    '機能      : 速報項目を更新する
    '引数      : syoriKbn:処理区分,dt=DBから取得した速報項目を持っているテーブル、importDt=インポートした速報項目を持っているテーブル
    '返り値    : なし
    '機能説明  : なし
    '備考      : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateBreakingNews(ByVal syoriKbn As String, ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        'insert or update flg はじめはインサートにする
        Dim insertOrUpdateFlg As Integer = 1
        ' Uses the same four-column key as the in-game record merge.
        Using dao As New Dao_SOKUHO(tran)

            For Each rowIMPORT As DataRow In importDt.Rows
                ' Each imported row scans every row of dt until game number, team number, category
                ' and uniform number all match.
                For Each row As DataRow In dt.Rows

                    'インポートしたレコードと一致するレコードがあったら
                    If rowIMPORT("試合番号").ToString = row("試合番号").ToString Then
                        If rowIMPORT("チーム番号").ToString = row("チーム番号").ToString Then
                            If rowIMPORT("区分").ToString = row("区分").ToString Then
                                If rowIMPORT("背番号").ToString = row("背番号").ToString Then
                                    If syoriKbn = "1" Then
                                        '上書きの場合
                                        insertOrUpdateFlg = 2
                                    Else
                                        '追加の場合
                                        insertOrUpdateFlg = 0
                                    End If

                                    Exit For
                                End If
                            End If
                        End If
                    End If
                Next
                Select Case insertOrUpdateFlg
                    Case 1
                        'インポートしたレコードと一致するレコードがない場合、新規登録する
                        dao.Insert(rowIMPORT)
                    Case 2
                        'インポートしたレコードと一致するレコードがある場合、更新する
                        dao.Update(rowIMPORT)
                End Select
                'insert or update flg を初期値に戻す
                insertOrUpdateFlg = 1
            Next
        End Using
    End Sub

    '********************************************************************************
    '機能: 通算成績履歴にデータテーブル値をInsert	
    '引数: syoriKbn:処理区分、
    '      importDt=インポートした通算成績履歴を持っているテーブル
    '戻値: なし
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateTotalRecordHis(ByVal syoriKbn As String, ByVal importDt As DataTable, ByVal tran As FxTransaction)
        '新規なら通算成績履歴をまっさらにする
        If syoriKbn = "0" Then
            ' A syoriKbn of "0" clears the history before inserting. Any other value appends the
            ' imported rows to what is already stored.
            Using dao As New Dao_TSUSAN_SEISEKI(tran)
                dao.DeleteHis()
            End Using
        End If
        '取り込むデータのフラグを未処理にする
        For i As Integer = 0 To importDt.Rows.Count - 1
            ' Integer.Parse("0").ToString is just "0". Both flags are set to "0" on every imported
            ' row, changing the caller's table, before the batch is handed over.
            importDt.Rows(i).Item("処理済フラグ") = Integer.Parse("0").ToString
            importDt.Rows(i).Item("取込み済フラグ") = Integer.Parse("0").ToString
        Next i
        '取ってきたデータを放り込む
        If Not importDt Is Nothing Then
            ' A table with no rows skips the DAO entirely. Otherwise all rows go to InsertHis in
            ' one call.
            If importDt.Rows.Count > 0 Then
                Using dao As New Dao_TSUSAN_SEISEKI(tran)
                    dao.InsertHis(importDt)
                End Using
            End If
        End If
    End Sub

    '********************************************************************************
    '機能: 新記録した記録をデータテーブルに取得する
    '引数: なし
    '戻値: DataTable
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function GetNewRecord() As DataTable
        Dim aDt As New DataTable
        ' This read uses a DAO with no transaction.
        Using dao As New Dao_TKIROKU_SHIN
            aDt = dao.FillAll()
        End Using
        Return aDt
    End Function

    '********************************************************************************
    '機能: 新記録の履歴を保持するテーブルを更新する
    '引数: dt:画面に表示するもとのデータ
    '　　　importDt:画面に表示するインポートしたデータ
    '　　　tran：トランザクション
    '戻値: なし
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateNewRecord(ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)
        ' Starts each imported row as a candidate for insert. Any match below clears it.
        Dim isInserted As Boolean = True    'インサートするかのフラグ、初期はインサートするようにしておく

        Using dao As New Dao_TKIROKU_SHIN(tran)
            For Each rowIMPORT As DataRow In importDt.Rows
                ' There is no Exit For here. Every row of dt that matches triggers another Update
                ' with the same imported row, so two matching rows cause two updates and no
                ' insert.
                For Each row As DataRow In dt.Rows
                    '画面上のすでに登録されてるテーブルの枚数のぶんループするよ

                    If rowIMPORT("区分").ToString = row("区分").ToString Then
                        If rowIMPORT("項目").ToString = row("項目").ToString Then
                            If rowIMPORT("項目ID").ToString = row("項目ID").ToString Then
                                If rowIMPORT("試合番号").ToString = row("試合番号").ToString Then
                                    If rowIMPORT("チーム名１").ToString = row("チーム名１").ToString Then
                                        If rowIMPORT("チーム名２").ToString = row("チーム名２").ToString Then
                                            '区分 項目 項目ID 試合番号 チーム名１ チーム名２ が同じのが見つかったら
                                            '上書き
                                            dao.Update(rowIMPORT)
                                            isInserted = False
                                            '新規データでないので新規登録しない
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Next

                ' This merge has no syoriKbn. A matched row is always updated and an unmatched row
                ' is always inserted.
                If isInserted Then
                    '一致するのが見つからんかったらインサートや！
                    dao.Insert(rowIMPORT)
                End If

                '次のレコードに備え常に新規するフラグを建てておく
                isInserted = True
            Next
        End Using

    End Sub

    '********************************************************************************
    '機能: 速報項目（リアルタイム表示項目）をデータテーブルに全て取得する
    '引数: Optional ByVal trn : FxTransaction = Nothing
    '戻値: データテーブル
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function GetRealList(Optional ByVal trn As FxTransaction = Nothing) As DataTable
        Dim aDt As DataTable
        ' Picks the DAO constructor by whether a transaction was given. Both paths read with
        ' FillAll_Real.
        If Not trn Is Nothing Then
            Using dao As New Dao_REALTIME(trn)
                aDt = dao.FillAll_Real()
            End Using
        Else
            Using dao As New Dao_REALTIME
                aDt = dao.FillAll_Real()
            End Using
        End If
        Return aDt
    End Function


    '********************************************************************************
    '機能: 速報項目（リアルタイム表示項目）を更新する
    '引数: syoriKbn:処理区分,moto_dtReal=DBから取得したリアルタイム情報を持っているテーブル
    '            、importDt_kekka = As DataTable ＝リアルタイム結果		
    '            、importDt_TOSHU = As DataTable ＝リアルタイム投手		
    '            、importDt_DASHA = As DataTable ＝リアルタイム打者		
    '戻値: なし
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Sub InsertAndUpdateReal(ByVal syoriKbn As String, ByVal moto_dtReal As DataTable, ByVal importDt_kekka As DataTable, ByVal importDt_TOSHU As DataTable, ByVal importDt_DASHA As DataTable, ByVal tran As FxTransaction)

        ' Set when the current stored game number has been found in one of the three imported
        ' tables.
        Dim flgMatcing As Boolean
        Dim d_test As Boolean = False
        ' Collects the game numbers whose stored real-time data must be deleted before the new
        ' rows are added.
        Dim d_Del_Kansen As New DataTable

        '******************************************************************************************
        ' 管鮮ファイルを連結し、古いデータを削除する
        ' 試合番号は再編集しない
        '******************************************************************************************
        d_Del_Kansen.Columns.Add("試合番号", Type.GetType("System.String"))

        ' Reset again per stored row in the loop below. This first assignment only covers the case
        ' where moto_dtReal is empty.
        flgMatcing = False

        ' リアルタイム結果がない場合、実行しない。
        If IsNothing(importDt_kekka) Then
        Else
            ' If there are no result rows, the method returns before the delete or insert step.
            ' Batter and pitcher rows are then not applied even when they are present.
            If importDt_kekka.Rows.Count = 0 Then
                Exit Sub
            End If

            ' 1:ファイルに重複な試合番号を削除する。
            For i As Integer = 0 To moto_dtReal.Rows.Count - 1
                ' Without this reset, a match for one stored row would stop the batter and pitcher
                ' checks for every row after it.
                flgMatcing = False

                ' Stops at the first result row with the same game number. One match is enough to
                ' queue the game.
                For j As Integer = 0 To importDt_kekka.Rows.Count - 1

                    ' 結果が一致する
                    If importDt_kekka.Rows(j)("試合番号").ToString = moto_dtReal.Rows(i)("試合番号").ToString Then

                        ' 重複な試合番号を削除する。

                        ' 一致した列をコピーする
                        d_Del_Kansen.Rows.Add()
                        ' Stores the game number as a string. It is converted to an integer only
                        ' when deleting.
                        d_Del_Kansen.Rows(d_Del_Kansen.Rows.Count - 1).Item("試合番号") = importDt_kekka.Rows(j)("試合番号").ToString
                        ' i番目のtextファイルと一致したものがあった。
                        flgMatcing = True
                        ' A match in the results means the batter and pitcher checks below are
                        ' skipped for this stored row.
                        Exit For
                    End If
                Next

                '一致しなかった。
                If Not flgMatcing Then
                    ' 2:打者データ
                    For k As Integer = 0 To importDt_DASHA.Rows.Count - 1

                        ' 結果が一致する
                        If importDt_DASHA.Rows(k)("試合番号").ToString = moto_dtReal.Rows(i)("試合番号").ToString Then
                            ' 重複な試合番号を削除する。

                            ' 一致した列をコピーする
                            d_Del_Kansen.Rows.Add()
                            ' The batter table is consulted only for stored games that had no
                            ' result row. A game present only in the batter import is still
                            ' cleared.
                            d_Del_Kansen.Rows(d_Del_Kansen.Rows.Count - 1).Item("試合番号") = importDt_DASHA.Rows(k)("試合番号").ToString
                            ' i番目のtextファイルと一致したものがあった。
                            flgMatcing = True
                            Exit For
                        End If

                    Next
                End If

                ' Pitcher data is the last check, reached only when neither results nor batters
                ' named this stored game.
                If Not flgMatcing Then
                    ' 3:投手データ
                    For l As Integer = 0 To importDt_TOSHU.Rows.Count - 1

                        ' 結果が一致する
                        If importDt_TOSHU.Rows(l)("試合番号").ToString = moto_dtReal.Rows(i)("試合番号").ToString Then
                            ' 重複な試合番号を削除する。


                            ' 一致した列をコピーする

                            d_Del_Kansen.Rows.Add()
                            ' Queued the same way as the other two tables.
                            d_Del_Kansen.Rows(d_Del_Kansen.Rows.Count - 1).Item("試合番号") = importDt_TOSHU.Rows(l)("試合番号").ToString

                            ' i番目のtextファイルと一致したものがあった。
                            flgMatcing = True
                            ' Ends the pitcher scan at the first match.
                            Exit For
                        End If


                    Next
                End If
            Next


            ' If no stored game appears in any of the imports, nothing is deleted. The new rows
            ' are simply added.
            If Not d_Del_Kansen.Rows.Count() = 0 Then

                Dim dw As DataView = d_Del_Kansen.DefaultView

                ''削除試合番号が１条件のみを頭であるため
                dw.ToTable(False, New String() {"試合番号"})

                ' The deletes share the caller's transaction with the inserts that follow, so a
                ' game's old and new rows are replaced together.
                Using dao2 As New Dao_REALTIME(tran)

                    ' One entry is queued per stored row that matched. If moto_dtReal holds three
                    ' rows for game 5, the queue is [5, 5, 5] and game 5 is deleted three times,
                    ' with the later passes finding nothing left.
                    For i As Integer = 0 To d_Del_Kansen.Rows.Count - 1
                        '48 ' リアルタイム結果
                        '49 ' リアルタイム投手
                        '50 ' リアルタイム打者
                        dao2.DelAllRealTime(CInt(d_Del_Kansen.Rows(i)("試合番号").ToString))
                        ' CInt converts the stored string. A non-numeric value throws an
                        ' InvalidCastException, and a string such as "2.5" rounds to the even
                        ' integer 2.
                        dao2.DelAllBatter(CInt(d_Del_Kansen.Rows(i)("試合番号").ToString))
                        ' Pitcher rows for the same game are removed last. All three deletes use
                        ' the same game number.
                        dao2.DelAllPitcher(CInt(d_Del_Kansen.Rows(i)("試合番号").ToString))

                    Next

                End Using
            End If


            ' 追加
            Using dao As New Dao_REALTIME(tran)
                ' Inserts run only after all deletes, so a re-imported game ends up holding just
                ' the new rows. Stored games that are absent from the import are kept.
                For i As Integer = 0 To importDt_kekka.Rows.Count - 1
                    dao.INSKekka(importDt_kekka.Rows(i))
                Next
                ' Batter rows are inserted one by one, after every result row.
                For j As Integer = 0 To importDt_DASHA.Rows.Count - 1
                    dao.INSDasha(importDt_DASHA.Rows(j))
                Next
                ' Pitcher rows go in last, again one DAO call per row.
                For k As Integer = 0 To importDt_TOSHU.Rows.Count - 1
                    dao.INSToshu(importDt_TOSHU.Rows(k))
                Next

            End Using
        End If

    End Sub
    '********************************************************************************
    '機能: 会場削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteStadium(ByVal tran As FxTransaction) As Integer
        ' Returns whatever count DeleteAll reports, without checking it.
        Dim aCount As Integer
        Using dao As New Dao_KAIJYO(tran)
            aCount = dao.DeleteAll()
        End Using
        Return aCount
    End Function


    '********************************************************************************
    '機能: 審判記録員削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteJudgmentScorerAnnouncer(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_SHINPAN_KIROKUIN(tran)
            ' The count comes from the DAO's Delete_ALL and is returned as is.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: チーム削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteTeam(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_TEAM(tran)
            ' Clears teams inside the caller's transaction. The deletion is final only if the
            ' caller commits.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: 選手削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeletePlayer(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_SENSHU(tran)
            ' Clears players through the same transaction-bound pattern as the other delete
            ' helpers.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能  : 試合情報削除
    '引数  : なし
    '戻値  : 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteGameInfo(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_SHIAI_JYOHO(tran)
            ' Clears game information and returns the DAO's count.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能  : 打者保持情報（ＤＡ順序表）削除
    '引数  : なし
    '戻値  : 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteBattingOrderList(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_TDAJYUNHYO(tran)
            ' Clears the main batting-order table only. The Sub variant has its own method below.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能  : 用例つき打者保持情報（ＤＡ順序表）削除
    '引数  : なし
    '戻値  : 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteBattingOrderListSub(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_TDAJYUNHYO(tran)
            ' Calls DeleteSub_ALL, so only the Sub batting-order data is removed.
            aCount = dao.DeleteSub_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能  : 試合中選手成績削除
    '引数  : なし
    '戻値  : 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteRecord(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_SENSHU_SEISEKI(tran)
            ' Clears in-game player records and returns the count.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: 速報項目削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteBreakingNews(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_SOKUHO(tran)
            ' Clears breaking-news items within the caller's transaction.
            aCount = dao.Delete_ALL()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: 通算成績履歴削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteTotalRecordHis(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            ' Clears only the career-record history through Delete_RIREKI_All.
            aCount = dao.Delete_RIREKI_All()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: リアルタイム結果削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteRealKekka(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_REALTIME(tran)
            ' The real-time results, batters and pitchers each have their own delete method.
            ' Clearing one leaves the other two untouched.
            aCount = dao.DeleteRealKekka()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: リアルタイム打者データ削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteRealBatter(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_REALTIME(tran)
            ' Clears the real-time batter rows only.
            aCount = dao.DeleteRealBatter()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能: リアルタイム投手データ削除
    '引数: なし
    '戻値: 削除件数
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function DeleteRealPitcher(ByVal tran As FxTransaction) As Integer
        Dim aCount As Integer
        Using dao As New Dao_REALTIME(tran)
            ' Clears the real-time pitcher rows only.
            aCount = dao.DeleteRealPitcher()
        End Using
        Return aCount
    End Function

    '********************************************************************************
    '機能  : 大会情報をデータテーブルに取得する
    '引数  : なし
    '戻値  : データテーブル
    '機能説明  : なし
    '備考  : なし
    '********************************************************************************
    Friend Function GetTaikaiData() As DataTable
        Dim aDt As DataTable
        ' This read uses a DAO with no transaction and returns every row from FillAll.
        Using dao As New Dao_TAIKAIMEI
            aDt = dao.FillAll()
        End Using
        Return aDt
    End Function


#End Region
#Region " IDisposable メンバ "

    ' Fields
    Private disposedValue As Boolean = False

    ' Methods
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The disposedValue flag keeps repeated Dispose calls from running twice.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub 'Dispose

    ''' <summary>
    ''' Calls the overridable Dispose(True), which lets a subclass add its own cleanup, and then
    ''' tells the garbage collector not to finalize this instance.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
