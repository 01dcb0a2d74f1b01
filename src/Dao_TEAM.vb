' Reads and writes the チーム (team) table, with joins to 試合情報 (game info) and 選手 (player) for
' lookups. Each method builds Access-style SQL text in a StringBuilder, using DISTINCTROW, IIf and
' DELETE *. It collects any values in an FxParameterList under colon-prefixed names and hands both
' to an inherited FxDao helper: DoFill for reads, DoInsert, DoUpdate or DoDelete for writes. The
' three constructors only forward their argument to FxDao. UpdateJyuni must clear every rank
' before writing the new ones.
Imports NC.Fx.Data

Public Class Dao_TEAM
    Inherits FxDao

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.new(connectionDefinitionName)
    End Sub

    ''' <summary>
    ''' チームテーブル全件取得
    ''' </summary>
    ''' <remarks>戻り値はDataTableオブジェクト</remarks>
    Friend Function FillAll() As DataTable

        ' Returns every team ordered by team number, so callers get rows in チーム番号 order rather
        ' than table order.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ＩＤ")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   順位")
            .AppendLine(",   都道府県")
            .AppendLine(",   チーム名英語表記")
            .AppendLine("FROM")
            .AppendLine("    チーム")
            .AppendLine("ORDER BY")
            .AppendLine("    チーム番号")
        End With

        Return Me.DoFill(sql.ToString())
    End Function

    ''' <summary>
    ''' 指定されたチーム番号のチームを取得
    ''' </summary>
    ''' <remarks>戻り値はDataTableオブジェクト</remarks>
    Friend Function FillByTeamNo(ByVal teamNo As Integer) As DataTable

        ' The team number is bound as Int16, so callers are expected to pass values within the
        ' Int16 range.
        Dim param As New FxParameterList
        With param
            .Add("teamNo", System.Data.DbType.Int16, teamNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ＩＤ")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   順位")
            .AppendLine(",   都道府県")
            .AppendLine(",   チーム名英語表記")
            .AppendLine("FROM")
            .AppendLine("    チーム")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :teamNo")
        End With

        Return Me.DoFill(sql.ToString(), param)
    End Function

    ''' <summary>
    ''' 指定されたチーム名のチームを取得
    ''' </summary>
    ''' <remarks>戻り値はDataTableオブジェクト</remarks>
    Friend Function FillByTeamNM(ByVal teamNM As String) As DataTable

        Dim param As New FxParameterList
        With param
            ' Matches the name exactly with "=", so no partial or pattern match is made.
            .Add("teamNM", System.Data.DbType.String, teamNM)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ＩＤ")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   順位")
            .AppendLine(",   都道府県")
            .AppendLine(",   チーム名英語表記")
            .AppendLine("FROM")
            .AppendLine("    チーム")
            .AppendLine("WHERE")
            .AppendLine("    チーム名 = :teamNM")
        End With

        Return Me.DoFill(sql.ToString(), param)
    End Function

    ''' <summary>
    ''' Takes a game number, not a team number. Because the join accepts a team on either the 先攻 or
    ''' the 後攻 side, one game normally yields its two teams. Unlike the other reads, チーム名英語表記 is not
    ''' selected.
    ''' </summary>
    Friend Function FillByTeamNoJoinGameInfo(ByVal gameNo As Integer) As DataTable
        Dim param As New FxParameterList
        With param
            .Add("gameNo", System.Data.DbType.UInt16, gameNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ＩＤ")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   順位")
            .AppendLine(",   都道府県")
            .AppendLine("FROM")
            .AppendLine("    チーム")
            .AppendLine("INNER JOIN")
            .AppendLine("    試合情報")
            .AppendLine("ON")
            .AppendLine("    チーム.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("OR  チーム.チーム番号 = 試合情報.後攻チーム番号")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :gameNo")
        End With

        Return Me.DoFill(sql.ToString(), param)
    End Function


    ''' <summary>
    ''' チームテーブルに新規レコードを追加します
    ''' </summary>
    Friend Function Insert(ByVal teamNo As Integer, _
                           ByVal teamNm As String, _
                           ByVal todofuken As String, _
                           ByVal teamNm_ENG As String) As Integer

        Dim param As New FxParameterList
        With param
            .Add("teamNo", System.Data.DbType.Int16, teamNo)
            .Add("teamNm", System.Data.DbType.String, teamNm)
            ' Only 都道府県 goes through NullHenkan, so an empty prefecture is stored as NULL. The two
            ' name arguments are stored exactly as passed.
            .Add("todofuken", System.Data.DbType.String, NullHenkan(todofuken))
            .Add("teamNm_ENG", System.Data.DbType.String, teamNm_ENG)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("INSERT INTO チーム(")
            .AppendLine("    チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   都道府県")
            .AppendLine(",   チーム名英語表記")
            .AppendLine(")VALUES(")
            .AppendLine("     :teamNo")
            .AppendLine(",    :teamNm")
            .AppendLine(",    :todofuken")
            .AppendLine(",    :teamNm_ENG")
            .AppendLine(");")
        End With

        ' The Integer result is whatever DoInsert returns for this statement.
        Return Me.DoInsert(sql.ToString(), param)
    End Function

    ''' <summary>
    ''' 指定されたチーム番号のレコードを更新します
    ''' </summary>
    ''' <param name="teamNo">変更前のチーム番号</param>
    ''' <param name="newTeamNo">変更後のチーム番号</param>
    Friend Function Update(ByVal teamNo As Integer, _
                           ByVal newTeamNo As Integer, _
                           ByVal teamNm As String, _
                           ByVal todofuken As String, _
                           ByVal teamNmENG As String) As Integer

        ' Parameters are added in the order their placeholders appear in the SQL, with the old
        ' teamNo last to match the WHERE clause. Keep the two in step if either is changed.
        Dim param As New FxParameterList
        With param
            .Add("newTeamNo", System.Data.DbType.Int16, newTeamNo)
            .Add("teamNm", System.Data.DbType.String, teamNm)
            .Add("todofuken", System.Data.DbType.String, NullHenkan(todofuken))
            .Add("teamNmENG", System.Data.DbType.String, teamNmENG)
            .Add("teamNo", System.Data.DbType.Int16, teamNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("UPDATE チーム SET")
            ' The team number itself can be changed here: rows are located by the old teamNo and
            ' rewritten with newTeamNo.
            .AppendLine("    チーム番号 = :newTeamNo")
            .AppendLine(",   チーム名   = :teamNm")
            .AppendLine(",   都道府県   = :todofuken")
            .AppendLine(",   チーム名英語表記   = :teamNmENG")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :teamNo")
        End With

        Return Me.DoInsert(sql.ToString(), param)
    End Function

    ''' <summary>
    ''' チームテーブルから指定されたチーム番号のレコードを削除します
    ''' </summary>
    Friend Function Delete(ByVal teamNo As Integer) As Integer

        Dim param As New FxParameterList
        With param
            .Add("teamNo", System.Data.DbType.Int16, teamNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    チーム")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :teamNo")
        End With

        Return Me.DoDelete(sql.ToString(), param, OptimisticLockType.None)
    End Function

    ''' <summary>
    ''' Has no WHERE clause, so every row in チーム is removed.
    ''' </summary>
    Friend Function Delete_ALL() As Integer

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    チーム")
        End With

        Return Me.DoDelete(sql.ToString(), OptimisticLockType.None)
    End Function

    ''' <summary>
    ''' Converts Nothing or "" to DBNull.Value, so the column receives NULL instead of an empty
    ''' string. Any other text is returned unchanged.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object
        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        Else
            Return itemValue
        End If
    End Function

    ''' <summary>
    ''' A mode of "0" sorts by team number. Any other value, including Nothing, sorts by ＩＤ.
    ''' </summary>
    Friend Function GetTeamListData(ByVal mode As String) As DataTable
        Dim reVal As DataTable
        Dim sql As New Text.StringBuilder

        'SQL文作成
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   都道府県")
            .AppendLine("FROM")
            .AppendLine("    チーム")
            ' ＩＤ is grouped on even though it is not selected, which keeps one row per ＩＤ. It is
            ' also what the ORDER BY ＩＤ branch sorts on.
            .AppendLine("GROUP BY")
            .AppendLine("    ＩＤ")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   都道府県")
            .AppendLine("ORDER BY")
            If mode = "0" Then
                '番号順
                .AppendLine("    チーム番号")
            Else
                'ID順
                .AppendLine("    ＩＤ")
            End If
        End With

        reVal = Me.DoFill(sql.ToString)

        Return reVal
    End Function

    ''' <summary>
    ''' Rank is taken from each entry's position in the list, not from a count of filled entries.
    ''' Empty entries still use up a position. Example: ["5", "", "7", "9"] gives team 5 rank 1,
    ''' skips the blank, and gives teams 7 and 9 rank 3.
    ''' </summary>
    Friend Function UpdateJyuni(ByRef teamNo As System.Collections.ArrayList) As Integer

        Dim i As Integer
        Dim rec As DataRow
        Dim param As New FxParameterList
        Dim sqlall As New Text.StringBuilder
        Dim sqlp As New Text.StringBuilder
        Dim reV As Integer
        Dim dt As DataTable

        '////////////////////////////////////////////////////////////////
        With sqlall
            ' Resets every team's rank to 0 so that teams missing from the list end up with 0.
            .AppendLine("UPDATE チーム SET")
            .AppendLine("    順位 = 0")
        End With

        dt = New DataTable
        ' The columns are untyped, so rank and team number are held as values in a plain
        ' DataTable. The column names must match the :jyuni and :teamNo placeholders in sqlp.
        dt.Columns.Add("jyuni")
        dt.Columns.Add("teamNo")

        For i = 0 To teamNo.Count - 1
            If Not String.IsNullOrEmpty(teamNo.Item(i).ToString()) Then
                rec = dt.NewRow
                rec.Item("teamNo") = teamNo.Item(i).ToString()


                Select Case i
                    Case 0
                        rec.Item("jyuni") = 1
                    Case 1
                        rec.Item("jyuni") = 2
                    ' Positions 2 and 3 share rank 3. An entry at position 4 or later matches no
                    ' case, and its jyuni is left unset.
                    Case 2, 3
                        rec.Item("jyuni") = 3
                End Select

                dt.Rows.Add(rec)
            End If
        Next

        '////////////////////////////////////////////////////////////////
        With sqlp
            .AppendLine("UPDATE チーム SET")
            .AppendLine("    順位 = :jyuni")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :teamNo")
        End With


        ' The reset must run before the per-row update, or it would overwrite the new ranks. Only
        ' the second call's result is returned.
        DoUpdate(sqlall.ToString, OptimisticLockType.None)
        reV = DoUpdate(sqlp.ToString, dt, OptimisticLockType.None)

        Return reV
    End Function

    ''' <summary>
    ''' The LEFT OUTER JOIN keeps teams that have no players; for those rows every 選手 column is
    ''' NULL. Team ＩＤ and player ＩＤ are renamed チームＩＤ and 選手ＩＤ so the two columns stay distinct.
    ''' </summary>
    Friend Function FillAll_ALL() As DataTable

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    チーム.ＩＤ as チームＩＤ")
            .AppendLine(",   チーム.チーム番号")
            .AppendLine(",   チーム.チーム名")
            .AppendLine(",   チーム.順位")
            .AppendLine(",   チーム.都道府県")
            .AppendLine(",   選手.ＩＤ AS 選手ＩＤ")
            .AppendLine(",   選手.選手名")
            .AppendLine(",   選手.背番号")
            .AppendLine(",   選手.仮名")
            ' A batting side stored as a single space is reported as 'R'. Any other value is
            ' passed through.
            .AppendLine(",   IIf(選手.打方=' ', 'R', 選手.打方) AS 打方")
            .AppendLine(",   選手.通算成績番号")
            .AppendLine(" FROM ")
            .AppendLine(" チーム ")
            .AppendLine(" LEFT OUTER JOIN 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手.チーム番号 = チーム.チーム番号 ")
            .AppendLine("ORDER BY")
            .AppendLine(" チーム.チーム番号 ")
            ' Pads the jersey number to three characters so that text numbers sort in numeric
            ' order within each team. Example: '7' becomes '0007', then '007', and '12' becomes
            ' '00012', then '012', so 7 sorts before 12.
            .AppendLine(",RIGHT('000' + 選手.背番号,3) ")
        End With

        Return Me.DoFill(sql.ToString())
    End Function


End Class
