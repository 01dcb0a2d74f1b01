''' <summary>
''' 速報
''' </summary>
Public Class Dao_SOKUHO
    Inherits NC.Fx.Data.FxDao

    ''' <summary>
    ''' Parameterless constructor; all connection and transaction handling is left to the FxDao base
    ''' class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Uses the caller's FxTransaction so that statements from this DAO can commit or roll back
    ''' together with other work in that transaction.
    ''' </summary>
    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' Takes the name of a connection definition and passes it to the base class, which resolves it
    ''' to a connection.
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

    ''' <summary>
    ''' 全件取得
    ''' </summary>
    Friend Function FillAll() As DataTable

        ' Every query and command in this class is built as text with AppendLine, so each clause
        ' ends up on its own line of the final SQL string.
        Dim sql As New System.Text.StringBuilder

        With sql
            ' DISTINCTROW is the Access/Jet keyword that drops rows duplicating an entire source
            ' record; with a single table and *, only exact duplicate records collapse.
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("ORDER BY")
            ' The sort keys put rows into game, then date, then team, then 区分, then 背番号 order, so
            ' all rows for one game sit next to each other.
            .AppendLine("    試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   チーム番号")
            .AppendLine(",   区分")
            .AppendLine(",   背番号")
        End With

        ' No parameters are needed, so the one-argument DoFill overload runs the query and its
        ' DataTable is returned unchanged.
        Return Me.DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' 速報情報の取得
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <param name="gameDate">試合日</param>
    ''' <param name="teamNo">チーム番号</param>
    ''' <param name="kbn">区分(1:先攻,2:後攻)</param>
    Friend Function FillByGameNoAndTeamNoAndKbn(ByVal gameNo As Integer, ByVal gameDate As String, ByVal teamNo As Integer, ByVal kbn As Integer) As DataTable

        ' All four keys are bound as named parameters, and the SQL refers to them as :name
        ' placeholders with matching names.
        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            ' The Integer arguments are declared as Int16 here, so game, team and 区分 numbers are
            ' expected to fit the range -32768 to 32767.
            .Add("試合番号", DbType.Int16, gameNo)
            ' The date is bound as a String in this query, so the text must match how 試合日 compares
            ' in the database.
            .Add("試合日", DbType.String, gameDate)
            .Add("チーム番号", DbType.Int16, teamNo)
            .Add("区分", DbType.Int16, kbn)
        End With

        Dim sql As New System.Text.StringBuilder

        ' The column list is spelled out rather than using *, so the returned DataTable has
        ' exactly these columns in this order.
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   先攻後攻")
            .AppendLine(",   チーム番号")
            .AppendLine(",   区分")
            .AppendLine(",   表示順")
            .AppendLine(",   勝敗投手")
            .AppendLine(",   本数")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名称")
            .AppendLine(",   戦評タイトル")   '追加 2016/01/25
            .AppendLine(",   戦評内容")    '追加 2016/01/05
            .AppendLine(",   特記事項")
            .AppendLine(",   先安打")
            .AppendLine(",   先失策")
            .AppendLine(",   後安打")
            .AppendLine(",   後失策")
            .AppendLine(",   先勝数")
            .AppendLine(",   先敗数")
            .AppendLine(",   先分数")
            .AppendLine(",   後勝数")
            .AppendLine(",   後敗数")
            .AppendLine(",   後分数")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("WHERE")
            .AppendLine("    試合番号   = :試合番号")
            .AppendLine("AND 試合日     = :試合日")
            .AppendLine("AND チーム番号 = :チーム番号")
            ' 区分 narrows the rows to one side of one team in one game, as the documented values 1
            ' and 2 show.
            .AppendLine("AND 区分       = :区分")
            .AppendLine("ORDER BY")
            ' Ordering by 表示順 returns the rows in the stored display order. Callers that depend on
            ' row position rely on this sort.
            .AppendLine("    表示順")
        End With

        Return Me.DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 速報情報の取得
    ''' </summary>
    ''' <param name="teamNo">チーム番号</param>
    Friend Function FillByTeamNo(ByVal teamNo As Integer) As DataTable

        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("チーム番号", DbType.Int16, teamNo)
        End With

        Dim sql As New System.Text.StringBuilder

        ' Returns the same columns as FillByGameNoAndTeamNoAndKbn, but for every game the team
        ' appears in. There is no ORDER BY, so the query does not fix the row order.
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   先攻後攻")
            .AppendLine(",   チーム番号")
            .AppendLine(",   区分")
            .AppendLine(",   表示順")
            .AppendLine(",   勝敗投手")
            .AppendLine(",   本数")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名称")
            .AppendLine(",   戦評タイトル")         '追加 2016/01/25
            .AppendLine(",   戦評内容")             '追加 2016/01/05
            .AppendLine(",   特記事項")
            .AppendLine(",   先安打")
            .AppendLine(",   先失策")
            .AppendLine(",   後安打")
            .AppendLine(",   後失策")
            .AppendLine(",   先勝数")
            .AppendLine(",   先敗数")
            .AppendLine(",   先分数")
            .AppendLine(",   後勝数")
            .AppendLine(",   後敗数")
            .AppendLine(",   後分数")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :チーム番号")
        End With

        Return Me.DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 速報情報の取得
    ''' </summary>
    ''' <param name="teamNo">チーム番号</param>
    ''' <param name="backNo">背番号</param>
    Friend Function FillByTeamNoAndBackNo(ByVal teamNo As Integer, ByVal backNo As String) As DataTable

        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("チーム番号", DbType.Int16, teamNo)
            .Add("背番号", DbType.String, backNo)
        End With

        Dim sql As New System.Text.StringBuilder

        ' Unlike the other queries, this one has no DISTINCTROW and selects *, so every matching
        ' record comes back with all table columns.
        With sql
            .AppendLine("SELECT")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :チーム番号")
            ' 背番号 is compared as a string, so for example "7" and "07" are different values.
            .AppendLine("AND 背番号     = :背番号")
        End With

        Return Me.DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 速報情報の取得
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <param name="gameDate">試合日</param>
    Friend Function FillByGameNo(ByVal gameNo As Integer, ByVal gameDate As String) As DataTable

        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("試合番号", DbType.Int16, gameNo)
            .Add("試合日", DbType.String, gameDate)
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    試合番号")
            ' FORMAT turns 試合日 into text such as 2015/04/03. The result column keeps the name 試合日
            ' but holds a string rather than a date.
            .AppendLine(",   FORMAT(試合日, 'yyyy/mm/dd') AS 試合日")
            .AppendLine(",   先攻後攻")
            .AppendLine(",   チーム番号")
            .AppendLine(",   区分")
            .AppendLine(",   表示順")
            .AppendLine(",   勝敗投手")
            .AppendLine(",   本数")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名称")
            .AppendLine(",   戦評タイトル")           '追加 2016/01/25
            .AppendLine(",   戦評内容")    '追加 2016/01/05
            .AppendLine(",   特記事項")
            .AppendLine(",   先安打")
            .AppendLine(",   先失策")
            .AppendLine(",   後安打")
            .AppendLine(",   後失策")
            .AppendLine(",   先勝数")
            .AppendLine(",   先敗数")
            .AppendLine(",   先分数")
            .AppendLine(",   後勝数")
            .AppendLine(",   後敗数")
            .AppendLine(",   後分数")
            ' These two literal empty-string columns exist only in the result. The returned
            ' DataTable therefore carries 先攻勝敗 and 後攻勝敗, empty, next to the stored columns.
            .AppendLine(",''  AS  先攻勝敗")
            .AppendLine(",''  AS  後攻勝敗")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :試合番号")
            .AppendLine("AND 試合日   = :試合日")
        End With

        ' Only game number and date filter the query, so rows from both teams and both 区分 values
        ' of that game are returned together.
        Return Me.DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' データ挿入
    ''' </summary>
    Friend Function Insert(ByVal dt As DataTable) As Integer

        ' This overload builds no parameter list. The whole DataTable is handed to DoInsert with
        ' placeholders named after the table's column names.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("INSERT INTO 速報(")
            .AppendLine("    背番号")
            .AppendLine(",   選手名称")
            .AppendLine(",   勝敗投手")
            .AppendLine(",   区分")
            .AppendLine(",   表示順")
            .AppendLine(",   本数")
            .AppendLine(",   先攻後攻")
            .AppendLine(",   チーム番号")
            .AppendLine(",   試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   戦評タイトル")   '追加 2016/01/25
            .AppendLine(",   戦評内容")    '追加 2016/01/05
            .AppendLine(",   特記事項")
            .AppendLine(",   先安打")
            .AppendLine(",   先失策")
            .AppendLine(",   後安打")
            .AppendLine(",   後失策")
            .AppendLine(",   先勝数")
            .AppendLine(",   先敗数")
            .AppendLine(",   先分数")
            .AppendLine(",   後勝数")
            .AppendLine(",   後敗数")
            .AppendLine(",   後分数")
            ' Column list and VALUES list are in the same order. Adding or removing a column means
            ' changing both lists, and the parameter lists of the DataRow overloads as well.
            .AppendLine(")VALUES(")
            .AppendLine("    :背番号")
            .AppendLine(",   :選手名称")
            .AppendLine(",   :勝敗投手")
            .AppendLine(",   :区分")
            .AppendLine(",   :表示順")
            .AppendLine(",   :本数")
            .AppendLine(",   :先攻後攻")
            .AppendLine(",   :チーム番号")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :戦評タイトル")
            .AppendLine(",   :戦評内容")
            .AppendLine(",   :特記事項")
            .AppendLine(",   :先安打")
            .AppendLine(",   :先失策")
            .AppendLine(",   :後安打")
            .AppendLine(",   :後失策")
            .AppendLine(",   :先勝数")
            .AppendLine(",   :先敗数")
            .AppendLine(",   :先分数")
            .AppendLine(",   :後勝数")
            .AppendLine(",   :後敗数")
            .AppendLine(",   :後分数")
            .AppendLine(");")
        End With

        ' The value DoInsert produces for the table is returned as the Integer result.
        Return Me.DoInsert(sql.ToString(), dt)

    End Function
    ''' <summary>
    ''' データ挿入
    ''' </summary>
    Friend Function Insert(ByVal dr As DataRow) As Integer

        ' Every column is read with ToString and passed through NullHenkan. A DBNull cell
        ' (ToString gives "") and an empty string are both stored as NULL.
        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("背番号", DbType.String, NullHenkan(dr.Item("背番号").ToString()))
            .Add("選手名称", DbType.String, NullHenkan(dr.Item("選手名称").ToString()))
            .Add("勝敗投手", DbType.String, NullHenkan(dr.Item("勝敗投手").ToString()))
            ' 区分 is bound as a String here, while the Fill methods bind it as Int16.
            .Add("区分", DbType.String, NullHenkan(dr.Item("区分").ToString()))
            ' Numeric columns still pass the cell's text, for example "3", and the parameter is
            ' declared Int16, so the text is expected to convert to a 16-bit number.
            .Add("表示順", DbType.Int16, NullHenkan(dr.Item("表示順").ToString()))
            .Add("本数", DbType.Int16, NullHenkan(dr.Item("本数").ToString()))
            .Add("先攻後攻", DbType.Int16, NullHenkan(dr.Item("先攻後攻").ToString()))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr.Item("チーム番号").ToString()))
            .Add("試合番号", DbType.Int16, NullHenkan(dr.Item("試合番号").ToString()))
            ' 試合日 is bound as DateTime from the cell's text. A cell holding a date gives its
            ' ToString form, which must convert back to a date.
            .Add("試合日", DbType.DateTime, NullHenkan(dr.Item("試合日").ToString()))
            .Add("戦評タイトル", DbType.String, NullHenkan(dr.Item("戦評タイトル").ToString()))
            .Add("戦評内容", DbType.String, NullHenkan(dr.Item("戦評内容").ToString()))
            .Add("特記事項", DbType.String, NullHenkan(dr.Item("特記事項").ToString()))
            .Add("先安打", DbType.Int16, NullHenkan(dr.Item("先安打").ToString()))
            .Add("先失策", DbType.Int16, NullHenkan(dr.Item("先失策").ToString()))
            .Add("後安打", DbType.Int16, NullHenkan(dr.Item("後安打").ToString()))
            .Add("後失策", DbType.Int16, NullHenkan(dr.Item("後失策").ToString()))
            .Add("先勝数", DbType.Int16, NullHenkan(dr.Item("先勝数").ToString()))
            .Add("先敗数", DbType.Int16, NullHenkan(dr.Item("先敗数").ToString()))
            .Add("先分数", DbType.Int16, NullHenkan(dr.Item("先分数").ToString()))
            .Add("後勝数", DbType.Int16, NullHenkan(dr.Item("後勝数").ToString()))
            .Add("後敗数", DbType.Int16, NullHenkan(dr.Item("後敗数").ToString()))
            .Add("後分数", DbType.Int16, NullHenkan(dr.Item("後分数").ToString()))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("INSERT INTO 速報(")
            .AppendLine("    背番号")
            .AppendLine(",   選手名称")
            .AppendLine(",   勝敗投手")
            .AppendLine(",   区分")
            .AppendLine(",   表示順")
            .AppendLine(",   本数")
            .AppendLine(",   先攻後攻")
            .AppendLine(",   チーム番号")
            .AppendLine(",   試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   戦評タイトル")   '追加 2016/01/25
            .AppendLine(",   戦評内容")    '追加 2016/01/05
            .AppendLine(",   特記事項")
            .AppendLine(",   先安打")
            .AppendLine(",   先失策")
            .AppendLine(",   後安打")
            .AppendLine(",   後失策")
            .AppendLine(",   先勝数")
            .AppendLine(",   先敗数")
            .AppendLine(",   先分数")
            .AppendLine(",   後勝数")
            .AppendLine(",   後敗数")
            .AppendLine(",   後分数")
            .AppendLine(")VALUES(")
            .AppendLine("    :背番号")
            .AppendLine(",   :選手名称")
            .AppendLine(",   :勝敗投手")
            .AppendLine(",   :区分")
            .AppendLine(",   :表示順")
            .AppendLine(",   :本数")
            .AppendLine(",   :先攻後攻")
            .AppendLine(",   :チーム番号")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :戦評タイトル")
            .AppendLine(",   :戦評内容")
            .AppendLine(",   :特記事項")
            .AppendLine(",   :先安打")
            .AppendLine(",   :先失策")
            .AppendLine(",   :後安打")
            .AppendLine(",   :後失策")
            .AppendLine(",   :先勝数")
            .AppendLine(",   :先敗数")
            .AppendLine(",   :先分数")
            .AppendLine(",   :後勝数")
            .AppendLine(",   :後敗数")
            .AppendLine(",   :後分数")
            .AppendLine(");")
        End With

        ' Called once per row. The same parameter names as in the table overload are used, but the
        ' values come from this row.
        Return Me.DoInsert(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    Friend Function Update(ByVal dr As DataRow) As Integer

        ' The list holds both the SET values and the five key columns used in the WHERE clause.
        ' Each name appears once even though some are used only for matching.
        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("選手名称", DbType.String, NullHenkan(dr.Item("選手名称").ToString()))
            .Add("勝敗投手", DbType.String, NullHenkan(dr.Item("勝敗投手").ToString()))
            .Add("表示順", DbType.Int16, NullHenkan(dr.Item("表示順").ToString()))
            .Add("本数", DbType.Int16, NullHenkan(dr.Item("本数").ToString()))
            .Add("先攻後攻", DbType.Int16, NullHenkan(dr.Item("先攻後攻").ToString()))
            .Add("戦評タイトル", DbType.String, NullHenkan(dr.Item("戦評タイトル").ToString()))
            .Add("戦評内容", DbType.String, NullHenkan(dr.Item("戦評内容").ToString()))
            .Add("先安打", DbType.Int16, NullHenkan(dr.Item("先安打").ToString()))
            .Add("先失策", DbType.Int16, NullHenkan(dr.Item("先失策").ToString()))
            .Add("後安打", DbType.Int16, NullHenkan(dr.Item("後安打").ToString()))
            .Add("後失策", DbType.Int16, NullHenkan(dr.Item("後失策").ToString()))
            .Add("試合番号", DbType.Int16, NullHenkan(dr.Item("試合番号").ToString()))
            .Add("試合日", DbType.DateTime, NullHenkan(dr.Item("試合日").ToString()))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr.Item("チーム番号").ToString()))
            .Add("区分", DbType.String, NullHenkan(dr.Item("区分").ToString()))
            .Add("背番号", DbType.String, NullHenkan(dr.Item("背番号").ToString()))
            .Add("先勝数", DbType.Int16, NullHenkan(dr.Item("先勝数").ToString()))
            .Add("先敗数", DbType.Int16, NullHenkan(dr.Item("先敗数").ToString()))
            .Add("先分数", DbType.Int16, NullHenkan(dr.Item("先分数").ToString()))
            .Add("後勝数", DbType.Int16, NullHenkan(dr.Item("後勝数").ToString()))
            .Add("後敗数", DbType.Int16, NullHenkan(dr.Item("後敗数").ToString()))
            .Add("後分数", DbType.Int16, NullHenkan(dr.Item("後分数").ToString()))
            .Add("特記事項", DbType.String, NullHenkan(dr.Item("特記事項").ToString()))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            ' 区分 and 背番号 appear only in the WHERE clause, so this statement never changes a row's
            ' key. Renumbering is done by UpdateTeamNo, UpdateTeamNoAndBackNo and UpdateGameNo.
            .AppendLine("UPDATE 速報 SET")
            .AppendLine("    選手名称     = :選手名称")
            .AppendLine(",   勝敗投手     = :勝敗投手")
            .AppendLine(",   表示順       = :表示順")
            .AppendLine(",   本数         = :本数")
            .AppendLine(",   先攻後攻     = :先攻後攻")
            .AppendLine(",   戦評タイトル = :戦評タイトル")
            .AppendLine(",   戦評内容     = :戦評内容")
            .AppendLine(",   特記事項     = :特記事項")
            .AppendLine(",   先安打       = :先安打")
            .AppendLine(",   先失策       = :先失策")
            .AppendLine(",   後安打       = :後安打")
            .AppendLine(",   後失策       = :後失策")
            .AppendLine(",   先勝数       = :先勝数")
            .AppendLine(",   先敗数       = :先敗数")
            .AppendLine(",   先分数       = :先分数")
            .AppendLine(",   後勝数       = :後勝数")
            .AppendLine(",   後敗数       = :後敗数")
            .AppendLine(",   後分数       = :後分数")
            ' The five conditions together pick the row that belongs to the DataRow. If no stored
            ' row has the same game, date, team, 区分 and 背番号, nothing changes.
            .AppendLine("WHERE")
            .AppendLine("    試合番号     = :試合番号")
            .AppendLine("AND 試合日       = :試合日")
            .AppendLine("AND チーム番号   = :チーム番号")
            .AppendLine("AND 区分         = :区分")
            .AppendLine("AND 背番号       = :背番号")
        End With

        ' The UPDATE text is run through DoInsert, and its result is returned.
        Return Me.DoInsert(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 速報情報の削除
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <param name="gameDate">試合日</param>
    Friend Function Delete(ByVal gameNo As Integer, ByVal gameDate As String) As Integer

        ' Here 試合日 is bound as DateTime, whereas FillByGameNo binds the same kind of argument as
        ' String.
        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("試合番号", DbType.Int16, gameNo)
            .Add("試合日", DbType.DateTime, gameDate)
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            ' DELETE * is the Access/Jet form of DELETE. The WHERE clause removes every row of the
            ' game on that date, covering both teams and all 区分 values.
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("WHERE")
            .AppendLine("    試合番号   = :試合番号")
            .AppendLine("AND 試合日     = :試合日")
        End With

        Return Me.DoDelete(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 速報の全削除
    ''' </summary>
    Friend Function Delete_ALL() As Integer

        ' There is no WHERE clause, so every row in 速報 is removed.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    速報")
        End With

        Return Me.DoDelete(sql.ToString())

    End Function

    ''' <summary>
    ''' Moves all rows from one team number to another in every game. If TeamNoNew is already used,
    ''' its rows and the moved ones end up sharing that number.
    ''' </summary>
    Friend Function UpdateTeamNo(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer) As Integer

        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            ' The placeholder names are ASCII, unlike the column-named ones elsewhere. Each name
            ' only has to match its :name in the SQL below.
            .Add("TeamNoNew", DbType.Int16, TeamNoNew)
            .Add("TeamNoOld", DbType.Int16, TeamNoOld)
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("UPDATE 速報 SET")
            .AppendLine("    チーム番号 = :TeamNoNew")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :TeamNoOld")
        End With

        Return Me.DoUpdate(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' Deletes whole games rather than only this team's rows. The subquery collects every 試合番号 in
    ''' which the team appears, and the outer DELETE removes all rows with those numbers.
    ''' </summary>
    Friend Function DeleteTeamNo(ByVal TeamNo As Integer) As Integer

        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("チーム番号", DbType.Int16, TeamNo)

        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    速報")
            .AppendLine("WHERE")
            ' The subquery ignores 試合日. For example, if team 5 has rows in game 3, every row with
            ' 試合番号 3 is deleted, including the opponent's rows and rows of game 3 on any other
            ' date.
            .AppendLine("    試合番号 IN(SELECT DISTINCT")
            .AppendLine("                    試合番号")
            .AppendLine("                FROM")
            .AppendLine("                    速報")
            .AppendLine("                WHERE")
            .AppendLine("                    チーム番号 = :チーム番号)")
        End With

        Return Me.DoDelete(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' Renames one player of a team across all games: rows with the old back number get the new
    ''' number and the given name.
    ''' </summary>
    Friend Function UpdateTeamNoAndBackNo(ByVal teamNo As Integer, _
                                            ByVal oldBackNo As String, _
                                            ByVal newBackNo As String, _
                                            ByVal playerNm As String) As Integer

        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            ' Separate names 新背番号 and 旧背番号 are needed because the same column appears in both SET
            ' and WHERE with different values.
            .Add("新背番号", DbType.String, newBackNo)
            .Add("選手名称", DbType.String, playerNm)
            .Add("チーム番号", DbType.Int16, teamNo)
            .Add("旧背番号", DbType.String, oldBackNo)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("UPDATE 速報 SET")
            .AppendLine("    背番号     = :新背番号")
            .AppendLine(",   選手名称   = :選手名称")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :チーム番号")
            ' If newBackNo is already used by another player of the team, both players' rows share
            ' that number after the update.
            .AppendLine("AND 背番号     = :旧背番号")
        End With

        Return Me.DoUpdate(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 速報情報の試合番号の更新
    ''' </summary>
    ''' <param name="gameNoOld">旧試合番号</param>        
    ''' <param name="gameNoNew">新試合番号</param>
    ''' <param name="gameDate">試合日</param>
    Friend Function UpdateGameNo(ByVal gameNoOld As Integer, _
                                 ByVal gameNoNew As Integer, _
                                 ByVal gameDate As String) As Integer

        ' The date is bound as String here, and it is written into the column rather than
        ' compared.
        Dim params As New NC.Fx.Data.FxParameterList()
        With params
            .Add("試合日", DbType.String, gameDate)
            .Add("新試合番号", DbType.Int16, gameNoNew)
            .Add("旧試合番号", DbType.Int16, gameNoOld)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            ' Both the date and the number are overwritten. Every row with the old game number
            ' gets the new number and the given date.
            .AppendLine("UPDATE 速報 SET")
            .AppendLine("    試合日   = :試合日")
            .AppendLine(",   試合番号 = :新試合番号")
            .AppendLine("WHERE")
            ' Only the old game number is matched, not the date. Rows with that number on other
            ' dates are renumbered and re-dated as well.
            .AppendLine("    試合番号 = :旧試合番号")
        End With

        Return Me.DoUpdate(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 連続勝敗の更新
    ''' </summary>
    Friend Function Update_Senkou_Koukou_Shohai() As Integer

        ' Sets the six win, loss and draw counters of both sides to 0 on every row, because there
        ' is no WHERE clause. No parameters are bound, so the one-argument DoUpdate overload is
        ' used.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("UPDATE 速報 SET")
            .AppendLine("    先勝数   = 0")
            .AppendLine(",   先敗数   = 0")
            .AppendLine(",   先分数   = 0")
            .AppendLine(",   後勝数   = 0")
            .AppendLine(",   後敗数   = 0")
            .AppendLine(",   後分数   = 0")
        End With

        Return Me.DoUpdate(sql.ToString())

    End Function

    ''' <summary>
    ''' Turns a cell's text into a parameter value. Null or empty text gives DBNull.Value so the
    ''' column is stored as NULL; any other text, for example "12", is returned unchanged, and the
    ''' parameter's DbType governs how it is converted.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object

        ' A value of Nothing also gives DBNull here, but every caller passes the result of
        ' ToString.
        If String.IsNullOrEmpty(itemValue) = True Then
            Return DBNull.Value
        Else
            Return itemValue
        End If

    End Function

End Class
