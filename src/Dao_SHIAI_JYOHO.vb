''' <summary>
''' Reads and writes rows of the 試合情報 game table by building SQL text and handing it to the
''' inherited DoFill, DoInsert, DoUpdate and DoDelete helpers. Queries return a DataTable, and
''' changes return the helper's integer result. Each method builds its statement in a StringBuilder.
''' Where it needs inputs, it also fills a parameter list, adding entries in the order their
''' placeholders first appear in the SQL. Values read from DataRows pass through NullHenkan, so
''' empty or null cells are sent as DBNull. The SQL uses Access syntax (DISTINCTROW, IIF, FORMAT,
''' TRIM, nested join parentheses), and several queries join チーム and 審判記録員 to turn stored numbers
''' and names into display text.
''' </summary>
Public Class Dao_SHIAI_JYOHO
    Inherits NC.Fx.Data.FxDao

    ''' <summary>
    ''' Takes no arguments and runs only the base class's parameterless constructor, which Visual
    ''' Basic calls implicitly because no MyBase.New call is written.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Passes the given transaction straight to the base constructor; nothing else is stored or
    ''' checked in this class.
    ''' </summary>
    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' Passes the connection definition name straight to the base constructor; nothing else is
    ''' stored or checked in this class.
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

    ''' <summary>
    ''' 対象テーブルの全データを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function FillAll() As DataTable

        ' Selects every column of every game, sorted by 試合番号, so callers get games in number
        ' order; an empty table gives a result with no rows.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
            .AppendLine("ORDER BY")
            .AppendLine("    試合情報.試合番号")
        End With
        Return DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' 対象テーブルの全データを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function FillAllJoinTeam() As DataTable

        ' Returns one row per game with both team names looked up in チーム under the aliases 先攻 and
        ' 後攻. LEFT JOIN keeps a game even when one of its team numbers has no チーム row; that side's
        ' name is then null.
        Dim _sql As New System.Text.StringBuilder
        With _sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    試合情報.試合番号")
            .AppendLine(",   試合情報.試合日")
            .AppendLine(",   先攻チーム.チーム名 AS 先攻")
            .AppendLine(",   後攻チーム.チーム名 AS 後攻")
            .AppendLine(",   試合情報.チェック ")
            .AppendLine("FROM")
            ' Access needs the first join wrapped in parentheses when a second join follows. This
            ' parenthesis closes after the first ON clause, so adding a join means adding another
            ' opening parenthesis here and a closing one after the previous ON clause.
            .AppendLine("    (試合情報")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 先攻チーム")
            .AppendLine("ON 試合情報.先攻チーム番号 = 先攻チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 後攻チーム")
            .AppendLine("ON  試合情報.後攻チーム番号 = 後攻チーム.チーム番号")
            .AppendLine("ORDER BY")
            .AppendLine("    試合情報.試合番号")
        End With
        Return DoFill(_sql.ToString())

    End Function

    ''' <summary>
    ''' Runs the same query as FillAllJoinTeam and also returns the two team numbers. These numbers
    ''' are read from the joined チーム rows, not from 試合情報, so they are null whenever a game refers to
    ''' a team missing from チーム, even though 試合情報 itself holds a number.
    ''' </summary>
    Friend Function FillAllJoinTeam_Teamcd() As DataTable

        Dim _sql As New System.Text.StringBuilder
        With _sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    試合情報.試合番号")
            .AppendLine(",   試合情報.試合日")
            .AppendLine(",   先攻チーム.チーム名 AS 先攻")
            .AppendLine(",   後攻チーム.チーム名 AS 後攻")
            .AppendLine(",   先攻チーム.チーム番号 AS 先攻チーム番号")
            .AppendLine(",   後攻チーム.チーム番号 AS 後攻チーム番号")
            .AppendLine(",   試合情報.チェック ")
            .AppendLine("FROM")
            .AppendLine("    (試合情報")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 先攻チーム")
            .AppendLine("ON 試合情報.先攻チーム番号 = 先攻チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 後攻チーム")
            .AppendLine("ON  試合情報.後攻チーム番号 = 後攻チーム.チーム番号")
            .AppendLine("ORDER BY")
            .AppendLine("    試合情報.試合番号")
        End With
        Return DoFill(_sql.ToString())
    End Function


    ''' <summary>
    ''' 対象テーブルの全データを取得します
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function FillByGameNoJoinTeam(ByVal gameNo As Integer) As DataTable

        ' gameNo fills the single :gameNo placeholder in the WHERE clause at the very end of the
        ' statement.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("gameNo", DbType.Int16, gameNo)
        End With

        ' Builds the full display record for one game: the raw 試合情報 columns, formatted date and
        ' times, both team names and the kana for every official. SELECT DISTINCT drops rows that
        ' are identical in every selected column.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCT")
            .AppendLine("    試合情報.試合番号")
            ' FORMAT returns text, so 試合日 comes back as a string rather than a date value. In
            ' Access format codes, mm in a date pattern means the month.
            .AppendLine(",   FORMAT(試合情報.試合日, 'yyyy/mm/dd') AS 試合日")
            .AppendLine(",   試合情報.第　日")
            .AppendLine(",   試合情報.第　回戦")
            .AppendLine(",   試合情報.球場名")
            .AppendLine(",   試合情報.天候")
            .AppendLine(",   試合情報.風力")
            .AppendLine(",   試合情報.風向")
            ' HH:NN gives a 24-hour hour and minutes, so a start at five past two in the afternoon
            ' comes back as the text 14:05. All four time columns are returned as text in this
            ' form, not as date values.
            .AppendLine(",   FORMAT(試合情報.開始時間, 'HH:NN') AS 開始時間")
            .AppendLine(",   FORMAT(試合情報.終了時間, 'HH:NN') AS 終了時間")
            .AppendLine(",   FORMAT(試合情報.中断時間, 'HH:NN') AS 中断時間")
            .AppendLine(",   FORMAT(試合情報.試合時間, 'HH:NN') AS 試合時間")
            .AppendLine(",   試合情報.先攻チーム番号")
            .AppendLine(",   試合情報.後攻チーム番号")
            ' Each team number appears twice: once under its own column name and again as チーム番号 or
            ' チーム番号2. A caller can read it under either name.
            .AppendLine(",   試合情報.先攻チーム番号 AS チーム番号")
            .AppendLine(",   試合情報.後攻チーム番号 AS チーム番号2")
            .AppendLine(",   試合情報.球審")
            .AppendLine(",   試合情報.副審１")
            .AppendLine(",   試合情報.副審２")
            .AppendLine(",   試合情報.一塁")
            .AppendLine(",   試合情報.二塁")
            .AppendLine(",   試合情報.三塁")
            .AppendLine(",   試合情報.記録")
            .AppendLine(",   試合情報.チェック")
            .AppendLine(",   試合情報.コールド")
            .AppendLine(",   試合情報.試合タイブレーカー")
            .AppendLine(",   試合情報.後合計表示")
            ' The scoreboard columns pair 先 and 後 for innings 1 through 14, followed by the two
            ' totals. The insert and update methods write these same fourteen pairs.
            .AppendLine(",   試合情報.先１")
            .AppendLine(",   試合情報.後１")
            .AppendLine(",   試合情報.先２")
            .AppendLine(",   試合情報.後２")
            .AppendLine(",   試合情報.先３")
            .AppendLine(",   試合情報.後３")
            .AppendLine(",   試合情報.先４")
            .AppendLine(",   試合情報.後４")
            .AppendLine(",   試合情報.先５")
            .AppendLine(",   試合情報.後５")
            .AppendLine(",   試合情報.先６")
            .AppendLine(",   試合情報.後６")
            .AppendLine(",   試合情報.先７")
            .AppendLine(",   試合情報.後７")
            .AppendLine(",   試合情報.先８")
            .AppendLine(",   試合情報.後８")
            .AppendLine(",   試合情報.先９")
            .AppendLine(",   試合情報.後９")
            .AppendLine(",   試合情報.先１０")
            .AppendLine(",   試合情報.後１０")
            .AppendLine(",   試合情報.先１１")
            .AppendLine(",   試合情報.後１１")
            .AppendLine(",   試合情報.先１２")
            .AppendLine(",   試合情報.後１２")
            .AppendLine(",   試合情報.先１３")
            .AppendLine(",   試合情報.後１３")
            .AppendLine(",   試合情報.先１４")
            .AppendLine(",   試合情報.後１４")
            .AppendLine(",   試合情報.先合計")
            .AppendLine(",   試合情報.後合計")
            .AppendLine(",   試合情報.先勝")
            .AppendLine(",   試合情報.先敗")
            .AppendLine(",   試合情報.先分")
            .AppendLine(",   試合情報.後勝")
            .AppendLine(",   試合情報.後敗")
            .AppendLine(",   試合情報.後分")

            .AppendLine(",   試合情報.先勝記録外")
            .AppendLine(",   試合情報.先敗記録外")
            .AppendLine(",   試合情報.先分記録外")
            .AppendLine(",   試合情報.後勝記録外")
            .AppendLine(",   試合情報.後敗記録外")
            .AppendLine(",   試合情報.後分記録外")

            ' The columns from here down to 後二６, like 風向 and the 先勝 to 後分 counts above, are read
            ' by this query but written by none of the insert or update methods in this class.
            .AppendLine(",   試合情報.戦評１")
            .AppendLine(",   試合情報.戦評２")
            .AppendLine(",   試合情報.先打数")
            .AppendLine(",   試合情報.先安打")
            .AppendLine(",   試合情報.先犠牲打")
            .AppendLine(",   試合情報.先四球")
            .AppendLine(",   試合情報.先死球")
            .AppendLine(",   試合情報.先三振")
            .AppendLine(",   試合情報.先盗塁")
            .AppendLine(",   試合情報.先失策")
            .AppendLine(",   試合情報.後打数")
            .AppendLine(",   試合情報.後安打")
            .AppendLine(",   試合情報.後犠牲打")
            .AppendLine(",   試合情報.後四球")
            .AppendLine(",   試合情報.後死球")
            .AppendLine(",   試合情報.後三振")
            .AppendLine(",   試合情報.後盗塁")
            .AppendLine(",   試合情報.後失策")

            .AppendLine(",   試合情報.先攻バッテリー")
            .AppendLine(",   試合情報.後攻バッテリー")
            .AppendLine(",   試合情報.先攻長打")
            .AppendLine(",   試合情報.後攻長打")

            .AppendLine(",   試合情報.勝投手")
            .AppendLine(",   試合情報.負投手")

            .AppendLine(",   試合情報.先投手１")
            .AppendLine(",   試合情報.先投手２")
            .AppendLine(",   試合情報.先投手３")
            .AppendLine(",   試合情報.先投手４")
            .AppendLine(",   試合情報.先投手５")
            .AppendLine(",   試合情報.後投手１")
            .AppendLine(",   試合情報.後投手２")
            .AppendLine(",   試合情報.後投手３")
            .AppendLine(",   試合情報.後投手４")
            .AppendLine(",   試合情報.後投手５")
            .AppendLine(",   試合情報.先捕手１")
            .AppendLine(",   試合情報.先捕手２")
            .AppendLine(",   試合情報.先捕手３")
            .AppendLine(",   試合情報.先捕手４")
            .AppendLine(",   試合情報.先捕手５")
            .AppendLine(",   試合情報.後捕手１")
            .AppendLine(",   試合情報.後捕手２")
            .AppendLine(",   試合情報.後捕手３")
            .AppendLine(",   試合情報.後捕手４")
            .AppendLine(",   試合情報.後捕手５")
            .AppendLine(",   試合情報.先本１")
            .AppendLine(",   試合情報.先本２")
            .AppendLine(",   試合情報.先本３")
            .AppendLine(",   試合情報.先本４")
            .AppendLine(",   試合情報.先本５")
            .AppendLine(",   試合情報.先本６")
            .AppendLine(",   試合情報.先三１")
            .AppendLine(",   試合情報.先三２")
            .AppendLine(",   試合情報.先三３")
            .AppendLine(",   試合情報.先三４")
            .AppendLine(",   試合情報.先三５")
            .AppendLine(",   試合情報.先三６")
            .AppendLine(",   試合情報.先二１")
            .AppendLine(",   試合情報.先二２")
            .AppendLine(",   試合情報.先二３")
            .AppendLine(",   試合情報.先二４")
            .AppendLine(",   試合情報.先二５")
            .AppendLine(",   試合情報.先二６")
            .AppendLine(",   試合情報.後本１")
            .AppendLine(",   試合情報.後本２")
            .AppendLine(",   試合情報.後本３")
            .AppendLine(",   試合情報.後本４")
            .AppendLine(",   試合情報.後本５")
            .AppendLine(",   試合情報.後本６")
            .AppendLine(",   試合情報.後三１")
            .AppendLine(",   試合情報.後三２")
            .AppendLine(",   試合情報.後三３")
            .AppendLine(",   試合情報.後三４")
            .AppendLine(",   試合情報.後三５")
            .AppendLine(",   試合情報.後三６")
            .AppendLine(",   試合情報.後二１")
            .AppendLine(",   試合情報.後二２")
            .AppendLine(",   試合情報.後二３")
            .AppendLine(",   試合情報.後二４")
            .AppendLine(",   試合情報.後二５")
            .AppendLine(",   試合情報.後二６")

            ' Team names come from the two チーム joins. Because these are LEFT JOINs, a name is null
            ' when its number has no チーム row, and the game row is still returned.
            .AppendLine(",   先攻チーム.チーム名 AS チーム名")
            .AppendLine(",   後攻チーム.チーム名 AS チーム名2")

            ' Each kana column is 仮名A from the lookup subquery with the same alias. It is null
            ' when the name stored in 試合情報 has no matching 審判・記録員名 carrying the 区分 that lookup
            ' filters on.
            .AppendLine(",   球審.仮名A AS 球審カナ")
            .AppendLine(",   一塁.仮名A AS 一塁カナ")
            .AppendLine(",   二塁.仮名A AS 二塁カナ")
            .AppendLine(",   三塁.仮名A AS 三塁カナ")
            .AppendLine(",   記録.仮名A AS 記録カナ")
            ' 天候 is looked up like an official, against 審判記録員 names under 区分 3. Its kana is found
            ' only when the stored weather text equals one of those names.
            .AppendLine(",   天候.仮名A AS 天候カナ")
            .AppendLine(",   副審１.仮名A AS 副審１カナ")
            .AppendLine(",   副審２.仮名A AS 副審２カナ")
            .AppendLine("FROM")
            ' Ten tables are joined, so Access needs nine opening parentheses here. Each ON clause
            ' except the last closes one of them. Keep the count in step when adding or removing a
            ' join, or the statement will not parse.
            .AppendLine("    (((((((((試合情報")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 先攻チーム")
            .AppendLine("ON 試合情報.先攻チーム番号 = 先攻チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 後攻チーム")
            .AppendLine("ON  試合情報.後攻チーム番号 = 後攻チーム.チーム番号)")

            ' 先にデータを引いておく
            .AppendLine("LEFT JOIN")
            ' Each lookup is grouped by name, so it yields one row per official with the given
            ' 区分. That row holds the MAX of the kana recorded for that name.
            .AppendLine("    (SELECT")
            ' Each subquery returns at most one row per name. Joining it therefore cannot
            ' duplicate the game row, even when 審判記録員 lists the same name several times.
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            ' 区分 1 is the filter shared by 球審, the three base positions and both 副審, so all six
            ' join the same list of names.
            .AppendLine("         区分 = 1")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )球審")
            .AppendLine("ON  試合情報.球審 = 球審.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            .AppendLine("         区分 = 1")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )一塁")
            .AppendLine("ON  試合情報.一塁 = 一塁.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            .AppendLine("         区分 = 1")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )二塁")
            .AppendLine("ON  試合情報.二塁 = 二塁.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            .AppendLine("         区分 = 1")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )三塁")
            .AppendLine("ON  試合情報.三塁 = 三塁.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            ' 記録 is matched only against names under 区分 2. A name registered only under 区分 1 gets
            ' a null 記録カナ.
            .AppendLine("         区分 = 2")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )記録")
            .AppendLine("ON  試合情報.記録 = 記録.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            ' Only 区分 3 rows feed the 天候 lookup.
            .AppendLine("         区分 = 3")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )天候")
            .AppendLine("ON  試合情報.天候 = 天候.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            .AppendLine("         区分 = 1")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )副審１")
            .AppendLine("ON  試合情報.副審１ = 副審１.審判・記録員名A)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    (SELECT")
            .AppendLine("         MAX(審判・記録員名) AS 審判・記録員名A")
            .AppendLine("     ,   MAX(仮名) AS 仮名A")
            .AppendLine("     FROM")
            .AppendLine("         審判記録員")
            .AppendLine("     WHERE")
            .AppendLine("         区分 = 1")
            .AppendLine("     GROUP BY")
            .AppendLine("         審判・記録員名")
            .AppendLine("    )副審２")
            ' This last join has no closing parenthesis after its ON clause, because the earlier
            ' joins have already used up all nine opening ones.
            .AppendLine("ON  試合情報.副審２ = 副審２.審判・記録員名A")

            ' The only filter applies after every join, and LEFT JOINs never remove the game row.
            ' An empty result therefore means no row has that 試合番号, and several rows sharing the
            ' number would all be returned.
            .AppendLine("WHERE")
            .AppendLine("    試合情報.試合番号 = :gameNo")
        End With
        Return DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 対象テーブルの全データを取得します
    ''' </summary>
    ''' <param name="teamNo">チーム番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function FillByTeamNo(ByVal teamNo As Integer) As DataTable

        ' The same team number is added twice, once for each placeholder. A game is returned when
        ' the team batted first or second.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("teamNoS", DbType.Int16, teamNo)
            .Add("teamNoK", DbType.Int16, teamNo)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            ' SELECT * returns the stored columns only, with no team names; callers needing names
            ' use the join queries above.
            .AppendLine("SELECT")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
            .AppendLine("WHERE")
            ' A game whose two team numbers are equal matches both conditions but is still
            ' returned once, because it is a single row.
            .AppendLine("    先攻チーム番号 = :teamNoS")
            .AppendLine("OR  後攻チーム番号 = :teamNoK")
        End With
        Return DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 対象テーブルの全データを取得します
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <param name="gameDay">試合日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function FillByGameNoAndGameDay(ByVal gameNo As Integer, ByVal gameDay As String) As DataTable

        ' gameDay goes through NullHenkan, so an empty string is bound as DBNull. In SQL a
        ' comparison with NULL is never true, so an empty date returns no rows.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("試合番号", DbType.Int16, gameNo)
            ' The date arrives as text and is bound as DbType.Date. Turning the text into a date
            ' happens below this class, so the string must be in a form that layer accepts.
            .Add("試合日", DbType.Date, NullHenkan(gameDay))
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
            .AppendLine("WHERE")
            ' Both conditions must hold, so a row with the right number but a different date is
            ' not returned.
            .AppendLine("    試合番号 = :試合番号")
            .AppendLine("AND 試合日   = :試合日")

        End With
        Return DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 先攻チーム番号を更新します
    ''' </summary>
    ''' <param name="TeamNoOld">更新前チーム番号</param>
    ''' <param name="TeamNoNew">更新後チーム番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function UpdateTeamNoS(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer) As Integer
        ' Renumbers the team on the batting-first side only. For example, old 3 and new 8 change
        ' every game whose 先攻チーム番号 is 3 into 8. Games with 3 on the batting-second side stay
        ' unchanged until UpdateTeamNoK is called with the same pair.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            ' The new number is added before the old one because :TeamNoNew appears in the SET
            ' clause, ahead of :TeamNoOld in WHERE.
            .Add("TeamNoNew", DbType.Int16, TeamNoNew)
            .Add("TeamNoOld", DbType.Int16, TeamNoOld)
        End With

        Dim _sql As New System.Text.StringBuilder
        With _sql
            .AppendLine("UPDATE 試合情報 SET")
            .AppendLine("    先攻チーム番号 = :TeamNoNew")
            .AppendLine("WHERE")
            .AppendLine("    先攻チーム番号 = :TeamNoOld")
        End With
        Return DoUpdate(_sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 後攻チーム番号を更新します
    ''' </summary>
    ''' <param name="TeamNoOld">更新前チーム番号</param>
    ''' <param name="TeamNoNew">更新後チーム番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function UpdateTeamNoK(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer) As Integer
        ' Mirrors UpdateTeamNoS for the 後攻チーム番号 column. Call both methods with the same pair to
        ' move a team to a new number in every game.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("TeamNoNew", DbType.Int16, TeamNoNew)
            .Add("TeamNoOld", DbType.Int16, TeamNoOld)
        End With

        Dim _sql As New System.Text.StringBuilder
        With _sql
            .AppendLine("UPDATE 試合情報 SET")
            .AppendLine("    後攻チーム番号 = :TeamNoNew")
            .AppendLine("WHERE")
            .AppendLine("    後攻チーム番号 = :TeamNoOld")
        End With
        Return DoUpdate(_sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 取得
    ''' </summary>
    ''' <returns></returns>
    Friend Function FillByGameDate() As DataTable

        ' With no GROUP BY, the aggregate always yields exactly one row. It holds the earliest
        ' 試合日, or null when the table is empty or every date is null.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    Min(試合日) AS 試合日")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
        End With
        Return DoFill(sql.ToString)

    End Function


    ''' <summary>
    ''' 試合情報を登録します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Insert(ByVal gameInfoDr As DataRow, ByVal scoreDt As DataTable) As Integer

        ' Values come from two sources. gameInfoDr supplies the game-wide fields, and scoreDt
        ' supplies the team numbers, inning scores and totals. Every value is turned into text
        ' with ToString and passed through NullHenkan. A DBNull cell gives the empty string, which
        ' is then sent as DBNull.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            ' Numeric and date columns are also bound from text. For example, a 試合番号 cell holding
            ' 12 is sent as the string "12" with DbType.Int16, and the conversion is left to the
            ' layer below.
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDr("試合番号").ToString))
            .Add("試合日", DbType.Date, NullHenkan(gameInfoDr("試合日").ToString))
            .Add("第　日", DbType.String, NullHenkan(gameInfoDr("第　日").ToString))
            .Add("第　回戦", DbType.String, NullHenkan(gameInfoDr("第　回戦").ToString))
            .Add("球場名", DbType.String, NullHenkan(gameInfoDr("球場名").ToString))
            .Add("天候", DbType.String, NullHenkan(gameInfoDr("天候").ToString))
            .Add("風力", DbType.String, NullHenkan(gameInfoDr("風力").ToString))
            .Add("開始時間", DbType.String, NullHenkan(gameInfoDr("開始時間").ToString))
            .Add("終了時間", DbType.String, NullHenkan(gameInfoDr("終了時間").ToString))
            .Add("中断時間", DbType.String, NullHenkan(gameInfoDr("中断時間").ToString))
            .Add("試合時間", DbType.String, NullHenkan(gameInfoDr("試合時間").ToString))
            ' scoreDt must hold at least two rows: row 0 is taken as the batting-first side and
            ' row 1 as the batting-second side. With fewer rows, Rows(1) throws before any SQL
            ' runs.
            .Add("先攻チーム番号", DbType.Int16, NullHenkan(scoreDt.Rows(0)("チーム番号").ToString))
            .Add("後攻チーム番号", DbType.Int16, NullHenkan(scoreDt.Rows(1)("チーム番号").ToString))
            .Add("球審", DbType.String, NullHenkan(gameInfoDr("球審").ToString))
            .Add("副審１", DbType.String, NullHenkan(gameInfoDr("副審１").ToString))
            .Add("副審２", DbType.String, NullHenkan(gameInfoDr("副審２").ToString))
            .Add("一塁", DbType.String, NullHenkan(gameInfoDr("一塁").ToString))
            .Add("二塁", DbType.String, NullHenkan(gameInfoDr("二塁").ToString))
            .Add("三塁", DbType.String, NullHenkan(gameInfoDr("三塁").ToString))
            .Add("記録", DbType.String, NullHenkan(gameInfoDr("記録").ToString))
            .Add("コールド", DbType.String, NullHenkan(gameInfoDr("コールド").ToString))
            .Add("試合タイブレーカー", DbType.Int16, NullHenkan(gameInfoDr("試合タイブレーカー").ToString))
            ' 後合計表示 comes from row 1's 先合計, the same value written to 後合計 below. Both rows store
            ' their figures under 先 column names, and this mapping turns row 1's figures into the
            ' 後 columns.
            .Add("後合計表示", DbType.Int16, NullHenkan(scoreDt.Rows(1)("先合計").ToString))
            .Add("先１", DbType.String, NullHenkan(scoreDt.Rows(0)("先１").ToString))
            ' Each inning pair reads the same column name from both rows. Row 0's 先１ becomes 先１
            ' and row 1's 先１ becomes 後１, and so on through inning 14.
            .Add("後１", DbType.String, NullHenkan(scoreDt.Rows(1)("先１").ToString))
            .Add("先２", DbType.String, NullHenkan(scoreDt.Rows(0)("先２").ToString))
            .Add("後２", DbType.String, NullHenkan(scoreDt.Rows(1)("先２").ToString))
            .Add("先３", DbType.String, NullHenkan(scoreDt.Rows(0)("先３").ToString))
            .Add("後３", DbType.String, NullHenkan(scoreDt.Rows(1)("先３").ToString))
            .Add("先４", DbType.String, NullHenkan(scoreDt.Rows(0)("先４").ToString))
            .Add("後４", DbType.String, NullHenkan(scoreDt.Rows(1)("先４").ToString))
            .Add("先５", DbType.String, NullHenkan(scoreDt.Rows(0)("先５").ToString))
            .Add("後５", DbType.String, NullHenkan(scoreDt.Rows(1)("先５").ToString))
            .Add("先６", DbType.String, NullHenkan(scoreDt.Rows(0)("先６").ToString))
            .Add("後６", DbType.String, NullHenkan(scoreDt.Rows(1)("先６").ToString))
            .Add("先７", DbType.String, NullHenkan(scoreDt.Rows(0)("先７").ToString))
            .Add("後７", DbType.String, NullHenkan(scoreDt.Rows(1)("先７").ToString))
            .Add("先８", DbType.String, NullHenkan(scoreDt.Rows(0)("先８").ToString))
            .Add("後８", DbType.String, NullHenkan(scoreDt.Rows(1)("先８").ToString))
            .Add("先９", DbType.String, NullHenkan(scoreDt.Rows(0)("先９").ToString))
            .Add("後９", DbType.String, NullHenkan(scoreDt.Rows(1)("先９").ToString))
            .Add("先１０", DbType.String, NullHenkan(scoreDt.Rows(0)("先１０").ToString))
            .Add("後１０", DbType.String, NullHenkan(scoreDt.Rows(1)("先１０").ToString))
            .Add("先１１", DbType.String, NullHenkan(scoreDt.Rows(0)("先１１").ToString))
            .Add("後１１", DbType.String, NullHenkan(scoreDt.Rows(1)("先１１").ToString))
            .Add("先１２", DbType.String, NullHenkan(scoreDt.Rows(0)("先１２").ToString))
            .Add("後１２", DbType.String, NullHenkan(scoreDt.Rows(1)("先１２").ToString))
            .Add("先１３", DbType.String, NullHenkan(scoreDt.Rows(0)("先１３").ToString))
            .Add("後１３", DbType.String, NullHenkan(scoreDt.Rows(1)("先１３").ToString))
            .Add("先１４", DbType.String, NullHenkan(scoreDt.Rows(0)("先１４").ToString))
            .Add("後１４", DbType.String, NullHenkan(scoreDt.Rows(1)("先１４").ToString))
            .Add("先合計", DbType.Int16, NullHenkan(scoreDt.Rows(0)("先合計").ToString))
            .Add("後合計", DbType.Int16, NullHenkan(scoreDt.Rows(1)("先合計").ToString))
            ' The win flags are read from gameInfoDr, not scoreDt, so the caller must set them on
            ' the game row.
            .Add("先攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("先攻勝ち").ToString()))
            .Add("後攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("後攻勝ち").ToString()))

        End With
        ' The column list and the VALUES list follow the same order as the parameters above, so a
        ' new column needs an entry at the matching position in all three places. チェック is not
        ' written here, so the new row gets whatever the table gives a column left out of an
        ' INSERT.
        Dim _sql As New System.Text.StringBuilder
        With _sql
            .AppendLine("INSERT INTO 試合情報(")
            .AppendLine("    試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   第　日")
            .AppendLine(",   第　回戦")
            .AppendLine(",   球場名")
            .AppendLine(",   天候")
            .AppendLine(",   風力")
            .AppendLine(",   開始時間")
            .AppendLine(",   終了時間")
            .AppendLine(",   中断時間")
            .AppendLine(",   試合時間")
            .AppendLine(",   先攻チーム番号")
            .AppendLine(",   後攻チーム番号")
            .AppendLine(",   球審")
            .AppendLine(",   副審１")
            .AppendLine(",   副審２")
            .AppendLine(",   一塁")
            .AppendLine(",   二塁")
            .AppendLine(",   三塁")
            .AppendLine(",   記録")
            .AppendLine(",   コールド")
            .AppendLine(",   試合タイブレーカー")
            .AppendLine(",   後合計表示")
            .AppendLine(",   先１")
            .AppendLine(",   後１")
            .AppendLine(",   先２")
            .AppendLine(",   後２")
            .AppendLine(",   先３")
            .AppendLine(",   後３")
            .AppendLine(",   先４")
            .AppendLine(",   後４")
            .AppendLine(",   先５")
            .AppendLine(",   後５")
            .AppendLine(",   先６")
            .AppendLine(",   後６")
            .AppendLine(",   先７")
            .AppendLine(",   後７")
            .AppendLine(",   先８")
            .AppendLine(",   後８")
            .AppendLine(",   先９")
            .AppendLine(",   後９")
            .AppendLine(",   先１０")
            .AppendLine(",   後１０")
            .AppendLine(",   先１１")
            .AppendLine(",   後１１")
            .AppendLine(",   先１２")
            .AppendLine(",   後１２")
            .AppendLine(",   先１３")
            .AppendLine(",   後１３")
            .AppendLine(",   先１４")
            .AppendLine(",   後１４")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   先攻勝ち")
            .AppendLine(",   後攻勝ち")
            .AppendLine(")VALUES(")
            .AppendLine("    :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :第　日")
            .AppendLine(",   :第　回戦")
            .AppendLine(",   :球場名")
            .AppendLine(",   :天候")
            .AppendLine(",   :風力")
            .AppendLine(",   :開始時間")
            .AppendLine(",   :終了時間")
            .AppendLine(",   :中断時間")
            .AppendLine(",   :試合時間")
            .AppendLine(",   :先攻チーム番号")
            .AppendLine(",   :後攻チーム番号")
            .AppendLine(",   :球審")
            .AppendLine(",   :副審１")
            .AppendLine(",   :副審２")
            .AppendLine(",   :一塁")
            .AppendLine(",   :二塁")
            .AppendLine(",   :三塁")
            .AppendLine(",   :記録")
            .AppendLine(",   :コールド")
            .AppendLine(",   :試合タイブレーカー")
            .AppendLine(",   :後合計表示")
            .AppendLine(",   :先１")
            .AppendLine(",   :後１")
            .AppendLine(",   :先２")
            .AppendLine(",   :後２")
            .AppendLine(",   :先３")
            .AppendLine(",   :後３")
            .AppendLine(",   :先４")
            .AppendLine(",   :後４")
            .AppendLine(",   :先５")
            .AppendLine(",   :後５")
            .AppendLine(",   :先６")
            .AppendLine(",   :後６")
            .AppendLine(",   :先７")
            .AppendLine(",   :後７")
            .AppendLine(",   :先８")
            .AppendLine(",   :後８")
            .AppendLine(",   :先９")
            .AppendLine(",   :後９")
            .AppendLine(",   :先１０")
            .AppendLine(",   :後１０")
            .AppendLine(",   :先１１")
            .AppendLine(",   :後１１")
            .AppendLine(",   :先１２")
            .AppendLine(",   :後１２")
            .AppendLine(",   :先１３")
            .AppendLine(",   :後１３")
            .AppendLine(",   :先１４")
            .AppendLine(",   :後１４")
            .AppendLine(",   :先合計")
            .AppendLine(",   :後合計")
            .AppendLine(",   :先攻勝ち")
            .AppendLine(",   :後攻勝ち")
            .AppendLine(");")
        End With
        ' Nothing in this method catches errors from DoInsert, so a failure such as a duplicate
        ' key reaches the caller.
        Return DoInsert(_sql.ToString(), params)
    End Function

    ''' <summary>
    ''' Inserts a game from one row that already holds both sides' values under their 先 and 後 names,
    ''' along with 先攻チーム番号, 後攻チーム番号 and チェック. No scoreDt is involved, so there is no two-row
    ''' requirement.
    ''' </summary>
    Friend Function Insert(ByVal gameInfoDr As DataRow) As Integer

        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDr("試合番号").ToString))
            .Add("試合日", DbType.Date, NullHenkan(gameInfoDr("試合日").ToString))
            .Add("第　日", DbType.String, NullHenkan(gameInfoDr("第　日").ToString))
            .Add("第　回戦", DbType.String, NullHenkan(gameInfoDr("第　回戦").ToString))
            .Add("球場名", DbType.String, NullHenkan(gameInfoDr("球場名").ToString))
            .Add("天候", DbType.String, NullHenkan(gameInfoDr("天候").ToString))
            .Add("風力", DbType.String, NullHenkan(gameInfoDr("風力").ToString))
            .Add("開始時間", DbType.String, NullHenkan(gameInfoDr("開始時間").ToString))
            .Add("終了時間", DbType.String, NullHenkan(gameInfoDr("終了時間").ToString))
            .Add("中断時間", DbType.String, NullHenkan(gameInfoDr("中断時間").ToString))
            .Add("試合時間", DbType.String, NullHenkan(gameInfoDr("試合時間").ToString))
            ' Team numbers come straight from the row's own columns instead of from a score table.
            .Add("先攻チーム番号", DbType.Int16, NullHenkan(gameInfoDr("先攻チーム番号").ToString))
            .Add("後攻チーム番号", DbType.Int16, NullHenkan(gameInfoDr("後攻チーム番号").ToString))
            .Add("球審", DbType.String, NullHenkan(gameInfoDr("球審").ToString))
            .Add("副審１", DbType.String, NullHenkan(gameInfoDr("副審１").ToString))
            .Add("副審２", DbType.String, NullHenkan(gameInfoDr("副審２").ToString))
            .Add("一塁", DbType.String, NullHenkan(gameInfoDr("一塁").ToString))
            .Add("二塁", DbType.String, NullHenkan(gameInfoDr("二塁").ToString))
            .Add("三塁", DbType.String, NullHenkan(gameInfoDr("三塁").ToString))
            .Add("記録", DbType.String, NullHenkan(gameInfoDr("記録").ToString))
            ' Unlike the overload that takes scoreDt, this one also writes チェック, so the check mark
            ' is set when the row is created.
            .Add("チェック", DbType.String, NullHenkan(gameInfoDr("チェック").ToString))
            .Add("コールド", DbType.String, NullHenkan(gameInfoDr("コールド").ToString))
            .Add("試合タイブレーカー", DbType.Int16, NullHenkan(gameInfoDr("試合タイブレーカー").ToString))
            ' 後合計表示 is copied from the row's 後合計 column, so both columns receive the same value.
            .Add("後合計表示", DbType.Int16, NullHenkan(gameInfoDr("後合計").ToString))
            .Add("先１", DbType.String, NullHenkan(gameInfoDr("先１").ToString))
            .Add("後１", DbType.String, NullHenkan(gameInfoDr("後１").ToString))
            .Add("先２", DbType.String, NullHenkan(gameInfoDr("先２").ToString))
            .Add("後２", DbType.String, NullHenkan(gameInfoDr("後２").ToString))
            .Add("先３", DbType.String, NullHenkan(gameInfoDr("先３").ToString))
            .Add("後３", DbType.String, NullHenkan(gameInfoDr("後３").ToString))
            .Add("先４", DbType.String, NullHenkan(gameInfoDr("先４").ToString))
            .Add("後４", DbType.String, NullHenkan(gameInfoDr("後４").ToString))
            .Add("先５", DbType.String, NullHenkan(gameInfoDr("先５").ToString))
            .Add("後５", DbType.String, NullHenkan(gameInfoDr("後５").ToString))
            .Add("先６", DbType.String, NullHenkan(gameInfoDr("先６").ToString))
            .Add("後６", DbType.String, NullHenkan(gameInfoDr("後６").ToString))
            .Add("先７", DbType.String, NullHenkan(gameInfoDr("先７").ToString))
            .Add("後７", DbType.String, NullHenkan(gameInfoDr("後７").ToString))
            .Add("先８", DbType.String, NullHenkan(gameInfoDr("先８").ToString))
            .Add("後８", DbType.String, NullHenkan(gameInfoDr("後８").ToString))
            .Add("先９", DbType.String, NullHenkan(gameInfoDr("先９").ToString))
            .Add("後９", DbType.String, NullHenkan(gameInfoDr("後９").ToString))
            .Add("先１０", DbType.String, NullHenkan(gameInfoDr("先１０").ToString))
            .Add("後１０", DbType.String, NullHenkan(gameInfoDr("後１０").ToString))
            .Add("先１１", DbType.String, NullHenkan(gameInfoDr("先１１").ToString))
            .Add("後１１", DbType.String, NullHenkan(gameInfoDr("後１１").ToString))
            .Add("先１２", DbType.String, NullHenkan(gameInfoDr("先１２").ToString))
            .Add("後１２", DbType.String, NullHenkan(gameInfoDr("後１２").ToString))
            .Add("先１３", DbType.String, NullHenkan(gameInfoDr("先１３").ToString))
            .Add("後１３", DbType.String, NullHenkan(gameInfoDr("後１３").ToString))
            .Add("先１４", DbType.String, NullHenkan(gameInfoDr("先１４").ToString))
            .Add("後１４", DbType.String, NullHenkan(gameInfoDr("後１４").ToString))
            .Add("先合計", DbType.Int16, NullHenkan(gameInfoDr("先合計").ToString))
            .Add("後合計", DbType.Int16, NullHenkan(gameInfoDr("後合計").ToString))
            .Add("先攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("先攻勝ち").ToString()))
            .Add("後攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("後攻勝ち").ToString()))

        End With

        Dim _sql As New System.Text.StringBuilder
        With _sql
            .AppendLine("INSERT INTO 試合情報(")
            .AppendLine("    試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   第　日")
            .AppendLine(",   第　回戦")
            .AppendLine(",   球場名")
            .AppendLine(",   天候")
            .AppendLine(",   風力")
            .AppendLine(",   開始時間")
            .AppendLine(",   終了時間")
            .AppendLine(",   中断時間")
            .AppendLine(",   試合時間")
            .AppendLine(",   先攻チーム番号")
            .AppendLine(",   後攻チーム番号")
            .AppendLine(",   球審")
            .AppendLine(",   副審１")
            .AppendLine(",   副審２")
            .AppendLine(",   一塁")
            .AppendLine(",   二塁")
            .AppendLine(",   三塁")
            .AppendLine(",   記録")
            .AppendLine(",   チェック")
            .AppendLine(",   コールド")
            .AppendLine(",   試合タイブレーカー")
            .AppendLine(",   後合計表示")
            .AppendLine(",   先１")
            .AppendLine(",   後１")
            .AppendLine(",   先２")
            .AppendLine(",   後２")
            .AppendLine(",   先３")
            .AppendLine(",   後３")
            .AppendLine(",   先４")
            .AppendLine(",   後４")
            .AppendLine(",   先５")
            .AppendLine(",   後５")
            .AppendLine(",   先６")
            .AppendLine(",   後６")
            .AppendLine(",   先７")
            .AppendLine(",   後７")
            .AppendLine(",   先８")
            .AppendLine(",   後８")
            .AppendLine(",   先９")
            .AppendLine(",   後９")
            .AppendLine(",   先１０")
            .AppendLine(",   後１０")
            .AppendLine(",   先１１")
            .AppendLine(",   後１１")
            .AppendLine(",   先１２")
            .AppendLine(",   後１２")
            .AppendLine(",   先１３")
            .AppendLine(",   後１３")
            .AppendLine(",   先１４")
            .AppendLine(",   後１４")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   先攻勝ち")
            .AppendLine(",   後攻勝ち")
            .AppendLine(")VALUES(")
            .AppendLine("    :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :第　日")
            .AppendLine(",   :第　回戦")
            .AppendLine(",   :球場名")
            .AppendLine(",   :天候")
            .AppendLine(",   :風力")
            .AppendLine(",   :開始時間")
            .AppendLine(",   :終了時間")
            .AppendLine(",   :中断時間")
            .AppendLine(",   :試合時間")
            .AppendLine(",   :先攻チーム番号")
            .AppendLine(",   :後攻チーム番号")
            .AppendLine(",   :球審")
            .AppendLine(",   :副審１")
            .AppendLine(",   :副審２")
            .AppendLine(",   :一塁")
            .AppendLine(",   :二塁")
            .AppendLine(",   :三塁")
            .AppendLine(",   :記録")
            .AppendLine(",   :チェック")
            .AppendLine(",   :コールド")
            .AppendLine(",   :試合タイブレーカー")
            .AppendLine(",   :後合計表示")
            .AppendLine(",   :先１")
            .AppendLine(",   :後１")
            .AppendLine(",   :先２")
            .AppendLine(",   :後２")
            .AppendLine(",   :先３")
            .AppendLine(",   :後３")
            .AppendLine(",   :先４")
            .AppendLine(",   :後４")
            .AppendLine(",   :先５")
            .AppendLine(",   :後５")
            .AppendLine(",   :先６")
            .AppendLine(",   :後６")
            .AppendLine(",   :先７")
            .AppendLine(",   :後７")
            .AppendLine(",   :先８")
            .AppendLine(",   :後８")
            .AppendLine(",   :先９")
            .AppendLine(",   :後９")
            .AppendLine(",   :先１０")
            .AppendLine(",   :後１０")
            .AppendLine(",   :先１１")
            .AppendLine(",   :後１１")
            .AppendLine(",   :先１２")
            .AppendLine(",   :後１２")
            .AppendLine(",   :先１３")
            .AppendLine(",   :後１３")
            .AppendLine(",   :先１４")
            .AppendLine(",   :後１４")
            .AppendLine(",   :先合計")
            .AppendLine(",   :後合計")
            .AppendLine(",   :先攻勝ち")
            .AppendLine(",   :後攻勝ち")
            .AppendLine(");")
        End With
        Return DoInsert(_sql.ToString(), params)
    End Function

    ''' <summary>
    ''' 試合情報を更新します（試合番号も変更可能です）
    ''' </summary>
    ''' <param name="gameInfoDr">更新するデータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Update(ByVal gameNoOld As Integer, ByVal gameInfoDr As DataRow, ByVal scoreDt As DataTable) As Integer

        ' Rewrites every listed column of the game found by gameNoOld, including the game number
        ' itself. For example, gameNoOld 5 with 試合番号 7 in gameInfoDr moves that row from number 5
        ' to 7. If no row has number 5, nothing changes.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDr("試合番号").ToString))
            .Add("試合日", DbType.Date, NullHenkan(gameInfoDr("試合日").ToString))
            .Add("第　日", DbType.String, NullHenkan(gameInfoDr("第　日").ToString))
            .Add("第　回戦", DbType.String, NullHenkan(gameInfoDr("第　回戦").ToString))
            .Add("球場名", DbType.String, NullHenkan(gameInfoDr("球場名").ToString))
            .Add("天候", DbType.String, NullHenkan(gameInfoDr("天候").ToString))
            .Add("風力", DbType.String, NullHenkan(gameInfoDr("風力").ToString))
            .Add("開始時間", DbType.String, NullHenkan(gameInfoDr("開始時間").ToString))
            .Add("終了時間", DbType.String, NullHenkan(gameInfoDr("終了時間").ToString))
            .Add("中断時間", DbType.String, NullHenkan(gameInfoDr("中断時間").ToString))
            .Add("試合時間", DbType.String, NullHenkan(gameInfoDr("試合時間").ToString))
            ' As in the scoreDt overload of Insert, row 0 gives the batting-first side and row 1
            ' the batting-second side, so scoreDt needs at least two rows.
            .Add("先攻チーム番号", DbType.Int16, NullHenkan(scoreDt.Rows(0)("チーム番号").ToString))
            .Add("後攻チーム番号", DbType.Int16, NullHenkan(scoreDt.Rows(1)("チーム番号").ToString))
            .Add("球審", DbType.String, NullHenkan(gameInfoDr("球審").ToString))
            .Add("副審１", DbType.String, NullHenkan(gameInfoDr("副審１").ToString))
            .Add("副審２", DbType.String, NullHenkan(gameInfoDr("副審２").ToString))
            .Add("一塁", DbType.String, NullHenkan(gameInfoDr("一塁").ToString))
            .Add("二塁", DbType.String, NullHenkan(gameInfoDr("二塁").ToString))
            .Add("三塁", DbType.String, NullHenkan(gameInfoDr("三塁").ToString))
            .Add("記録", DbType.String, NullHenkan(gameInfoDr("記録").ToString))
            .Add("コールド", DbType.String, NullHenkan(gameInfoDr("コールド").ToString))
            .Add("試合タイブレーカー", DbType.Int16, NullHenkan(gameInfoDr("試合タイブレーカー").ToString))
            ' 後合計表示 and, further down, 後合計 both take row 1's 先合計.
            .Add("後合計表示", DbType.Int16, NullHenkan(scoreDt.Rows(1)("先合計").ToString))

            .Add("先１", DbType.String, NullHenkan(scoreDt.Rows(0)("先１").ToString))
            .Add("後１", DbType.String, NullHenkan(scoreDt.Rows(1)("先１").ToString))
            .Add("先２", DbType.String, NullHenkan(scoreDt.Rows(0)("先２").ToString))
            .Add("後２", DbType.String, NullHenkan(scoreDt.Rows(1)("先２").ToString))
            .Add("先３", DbType.String, NullHenkan(scoreDt.Rows(0)("先３").ToString))
            .Add("後３", DbType.String, NullHenkan(scoreDt.Rows(1)("先３").ToString))
            .Add("先４", DbType.String, NullHenkan(scoreDt.Rows(0)("先４").ToString))
            .Add("後４", DbType.String, NullHenkan(scoreDt.Rows(1)("先４").ToString))
            .Add("先５", DbType.String, NullHenkan(scoreDt.Rows(0)("先５").ToString))
            .Add("後５", DbType.String, NullHenkan(scoreDt.Rows(1)("先５").ToString))
            .Add("先６", DbType.String, NullHenkan(scoreDt.Rows(0)("先６").ToString))
            .Add("後６", DbType.String, NullHenkan(scoreDt.Rows(1)("先６").ToString))
            .Add("先７", DbType.String, NullHenkan(scoreDt.Rows(0)("先７").ToString))
            .Add("後７", DbType.String, NullHenkan(scoreDt.Rows(1)("先７").ToString))
            .Add("先８", DbType.String, NullHenkan(scoreDt.Rows(0)("先８").ToString))
            .Add("後８", DbType.String, NullHenkan(scoreDt.Rows(1)("先８").ToString))
            .Add("先９", DbType.String, NullHenkan(scoreDt.Rows(0)("先９").ToString))
            .Add("後９", DbType.String, NullHenkan(scoreDt.Rows(1)("先９").ToString))
            .Add("先１０", DbType.String, NullHenkan(scoreDt.Rows(0)("先１０").ToString))
            .Add("後１０", DbType.String, NullHenkan(scoreDt.Rows(1)("先１０").ToString))
            .Add("先１１", DbType.String, NullHenkan(scoreDt.Rows(0)("先１１").ToString))
            .Add("後１１", DbType.String, NullHenkan(scoreDt.Rows(1)("先１１").ToString))
            .Add("先１２", DbType.String, NullHenkan(scoreDt.Rows(0)("先１２").ToString))
            .Add("後１２", DbType.String, NullHenkan(scoreDt.Rows(1)("先１２").ToString))
            .Add("先１３", DbType.String, NullHenkan(scoreDt.Rows(0)("先１３").ToString))
            .Add("後１３", DbType.String, NullHenkan(scoreDt.Rows(1)("先１３").ToString))
            .Add("先１４", DbType.String, NullHenkan(scoreDt.Rows(0)("先１４").ToString))
            .Add("後１４", DbType.String, NullHenkan(scoreDt.Rows(1)("先１４").ToString))
            .Add("先合計", DbType.Int16, NullHenkan(scoreDt.Rows(0)("先合計").ToString))
            .Add("後合計", DbType.Int16, NullHenkan(scoreDt.Rows(1)("先合計").ToString))
            .Add("先攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("先攻勝ち").ToString()))
            .Add("後攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("後攻勝ち").ToString()))

            ' gameNoOld is an Integer, so its text is never empty and NullHenkan always passes it
            ' through unchanged. It is added last because :旧試合番号 is the last placeholder in the
            ' statement.
            .Add("旧試合番号", DbType.Int16, NullHenkan(gameNoOld.ToString()))
        End With

        Dim _sql As New System.Text.StringBuilder
        With _sql
            ' チェック is not in the SET list, so the stored check mark survives this update.
            .AppendLine("UPDATE 試合情報 SET")
            .AppendLine("    試合番号       = :試合番号")
            .AppendLine(",   試合日         = :試合日")
            .AppendLine(",   第　日         = :第　日")
            .AppendLine(",   第　回戦       = :第　回戦")
            .AppendLine(",   球場名         = :球場名")
            .AppendLine(",   天候           = :天候")
            .AppendLine(",   風力           = :風力")
            .AppendLine(",   開始時間       = :開始時間")
            .AppendLine(",   終了時間       = :終了時間")
            .AppendLine(",   中断時間       = :中断時間")
            .AppendLine(",   試合時間       = :試合時間")
            .AppendLine(",   先攻チーム番号 = :先攻チーム番号")
            .AppendLine(",   後攻チーム番号 = :後攻チーム番号")
            .AppendLine(",   球審           = :球審")
            .AppendLine(",   副審１         = :副審１")
            .AppendLine(",   副審２         = :副審２")
            .AppendLine(",   一塁           = :一塁")
            .AppendLine(",   二塁           = :二塁")
            .AppendLine(",   三塁           = :三塁")
            .AppendLine(",   記録           = :記録")
            .AppendLine(",   コールド       = :コールド")
            .AppendLine(",   試合タイブレーカー = :試合タイブレーカー")
            .AppendLine(",   後合計表示     = :後合計表示")

            .AppendLine(",   先１           = :先１")
            .AppendLine(",   後１           = :後１")
            .AppendLine(",   先２           = :先２")
            .AppendLine(",   後２           = :後２")
            .AppendLine(",   先３           = :先３")
            .AppendLine(",   後３           = :後３")
            .AppendLine(",   先４           = :先４")
            .AppendLine(",   後４           = :後４")
            .AppendLine(",   先５           = :先５")
            .AppendLine(",   後５           = :後５")
            .AppendLine(",   先６           = :先６")
            .AppendLine(",   後６           = :後６")
            .AppendLine(",   先７           = :先７")
            .AppendLine(",   後７           = :後７")
            .AppendLine(",   先８           = :先８")
            .AppendLine(",   後８           = :後８")
            .AppendLine(",   先９           = :先９")
            .AppendLine(",   後９           = :後９")
            .AppendLine(",   先１０         = :先１０")
            .AppendLine(",   後１０         = :後１０")
            .AppendLine(",   先１１         = :先１１")
            .AppendLine(",   後１１         = :後１１")
            .AppendLine(",   先１２         = :先１２")
            .AppendLine(",   後１２         = :後１２")
            .AppendLine(",   先１３         = :先１３")
            .AppendLine(",   後１３         = :後１３")
            .AppendLine(",   先１４         = :先１４")
            .AppendLine(",   後１４         = :後１４")
            .AppendLine(",   先合計         = :先合計")
            .AppendLine(",   後合計         = :後合計")
            .AppendLine(",   先攻勝ち       = :先攻勝ち")
            .AppendLine(",   後攻勝ち       = :後攻勝ち")
            .AppendLine("WHERE")
            .AppendLine("    試合番号       = :旧試合番号")

        End With
        Return DoInsert(_sql.ToString(), params)

    End Function

    ''' <summary>
    ''' Updates the game identified by both 試合番号 and 試合日, using one row that carries every value
    ''' including チェック. The two key fields are used only to find the row and are never changed.
    ''' </summary>
    Friend Function Update(ByVal gameInfoDr As DataRow) As Integer

        Dim params As New NC.Fx.Data.FxParameterList
        With params
            ' SET values are added first and the two key values last, matching the order of the
            ' placeholders in the statement.
            .Add("第　日", DbType.String, NullHenkan(gameInfoDr("第　日").ToString))
            .Add("第　回戦", DbType.String, NullHenkan(gameInfoDr("第　回戦").ToString))
            .Add("球場名", DbType.String, NullHenkan(gameInfoDr("球場名").ToString))
            .Add("天候", DbType.String, NullHenkan(gameInfoDr("天候").ToString))
            .Add("風力", DbType.String, NullHenkan(gameInfoDr("風力").ToString))
            .Add("開始時間", DbType.String, NullHenkan(gameInfoDr("開始時間").ToString))
            .Add("終了時間", DbType.String, NullHenkan(gameInfoDr("終了時間").ToString))
            .Add("中断時間", DbType.String, NullHenkan(gameInfoDr("中断時間").ToString))
            .Add("試合時間", DbType.String, NullHenkan(gameInfoDr("試合時間").ToString))
            .Add("先攻チーム番号", DbType.Int16, NullHenkan(gameInfoDr("先攻チーム番号").ToString))
            .Add("後攻チーム番号", DbType.Int16, NullHenkan(gameInfoDr("後攻チーム番号").ToString))
            .Add("球審", DbType.String, NullHenkan(gameInfoDr("球審").ToString))
            .Add("副審１", DbType.String, NullHenkan(gameInfoDr("副審１").ToString))
            .Add("副審２", DbType.String, NullHenkan(gameInfoDr("副審２").ToString))
            .Add("一塁", DbType.String, NullHenkan(gameInfoDr("一塁").ToString))
            .Add("二塁", DbType.String, NullHenkan(gameInfoDr("二塁").ToString))
            .Add("三塁", DbType.String, NullHenkan(gameInfoDr("三塁").ToString))
            .Add("記録", DbType.String, NullHenkan(gameInfoDr("記録").ToString))
            .Add("コールド", DbType.String, NullHenkan(gameInfoDr("コールド").ToString))
            .Add("試合タイブレーカー", DbType.Int16, NullHenkan(gameInfoDr("試合タイブレーカー").ToString))
            ' 後合計表示 again takes the row's 後合計, as in the single-row Insert.
            .Add("後合計表示", DbType.Int16, NullHenkan(gameInfoDr("後合計").ToString))

            .Add("先１", DbType.String, NullHenkan(gameInfoDr("先１").ToString))
            .Add("後１", DbType.String, NullHenkan(gameInfoDr("後１").ToString))
            .Add("先２", DbType.String, NullHenkan(gameInfoDr("先２").ToString))
            .Add("後２", DbType.String, NullHenkan(gameInfoDr("後２").ToString))
            .Add("先３", DbType.String, NullHenkan(gameInfoDr("先３").ToString))
            .Add("後３", DbType.String, NullHenkan(gameInfoDr("後３").ToString))
            .Add("先４", DbType.String, NullHenkan(gameInfoDr("先４").ToString))
            .Add("後４", DbType.String, NullHenkan(gameInfoDr("後４").ToString))
            .Add("先５", DbType.String, NullHenkan(gameInfoDr("先５").ToString))
            .Add("後５", DbType.String, NullHenkan(gameInfoDr("後５").ToString))
            .Add("先６", DbType.String, NullHenkan(gameInfoDr("先６").ToString))
            .Add("後６", DbType.String, NullHenkan(gameInfoDr("後６").ToString))
            .Add("先７", DbType.String, NullHenkan(gameInfoDr("先７").ToString))
            .Add("後７", DbType.String, NullHenkan(gameInfoDr("後７").ToString))
            .Add("先８", DbType.String, NullHenkan(gameInfoDr("先８").ToString))
            .Add("後８", DbType.String, NullHenkan(gameInfoDr("後８").ToString))
            .Add("先９", DbType.String, NullHenkan(gameInfoDr("先９").ToString))
            .Add("後９", DbType.String, NullHenkan(gameInfoDr("後９").ToString))
            .Add("先１０", DbType.String, NullHenkan(gameInfoDr("先１０").ToString))
            .Add("後１０", DbType.String, NullHenkan(gameInfoDr("後１０").ToString))
            .Add("先１１", DbType.String, NullHenkan(gameInfoDr("先１１").ToString))
            .Add("後１１", DbType.String, NullHenkan(gameInfoDr("後１１").ToString))
            .Add("先１２", DbType.String, NullHenkan(gameInfoDr("先１２").ToString))
            .Add("後１２", DbType.String, NullHenkan(gameInfoDr("後１２").ToString))
            .Add("先１３", DbType.String, NullHenkan(gameInfoDr("先１３").ToString))
            .Add("後１３", DbType.String, NullHenkan(gameInfoDr("後１３").ToString))
            .Add("先１４", DbType.String, NullHenkan(gameInfoDr("先１４").ToString))
            .Add("後１４", DbType.String, NullHenkan(gameInfoDr("後１４").ToString))
            .Add("先合計", DbType.Int16, NullHenkan(gameInfoDr("先合計").ToString))
            .Add("後合計", DbType.Int16, NullHenkan(gameInfoDr("後合計").ToString))
            .Add("先攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("先攻勝ち").ToString))
            .Add("後攻勝ち", DbType.Int16, NullHenkan(gameInfoDr("後攻勝ち").ToString))
            .Add("チェック", DbType.String, NullHenkan(gameInfoDr("チェック").ToString))
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDr("試合番号").ToString))
            ' An empty 試合日 becomes DBNull, and 試合日 = NULL never matches in SQL, so such a row
            ' updates nothing.
            .Add("試合日", DbType.Date, NullHenkan(gameInfoDr("試合日").ToString))
        End With

        Dim _sql As New System.Text.StringBuilder
        With _sql
            ' Unlike the three-argument Update, this SET list leaves out 試合番号 and 試合日 and includes
            ' チェック.
            .AppendLine("UPDATE 試合情報 SET")
            .AppendLine("    第　日             = :第　日")
            .AppendLine(",   第　回戦           = :第　回戦")
            .AppendLine(",   球場名             = :球場名")
            .AppendLine(",   天候               = :天候")
            .AppendLine(",   風力               = :風力")
            .AppendLine(",   開始時間           = :開始時間")
            .AppendLine(",   終了時間           = :終了時間")
            .AppendLine(",   中断時間           = :中断時間")
            .AppendLine(",   試合時間           = :試合時間")
            .AppendLine(",   先攻チーム番号     = :先攻チーム番号")
            .AppendLine(",   後攻チーム番号     = :後攻チーム番号")
            .AppendLine(",   球審               = :球審")
            .AppendLine(",   副審１             = :副審１")
            .AppendLine(",   副審２             = :副審２")
            .AppendLine(",   一塁               = :一塁")
            .AppendLine(",   二塁               = :二塁")
            .AppendLine(",   三塁               = :三塁")
            .AppendLine(",   記録               = :記録")
            .AppendLine(",   コールド           = :コールド")
            .AppendLine(",   試合タイブレーカー = :試合タイブレーカー")
            .AppendLine(",   後合計表示         = :後合計表示")
            .AppendLine(",   先１               = :先１")
            .AppendLine(",   後１               = :後１")
            .AppendLine(",   先２               = :先２")
            .AppendLine(",   後２               = :後２")
            .AppendLine(",   先３               = :先３")
            .AppendLine(",   後３               = :後３")
            .AppendLine(",   先４               = :先４")
            .AppendLine(",   後４               = :後４")
            .AppendLine(",   先５               = :先５")
            .AppendLine(",   後５               = :後５")
            .AppendLine(",   先６               = :先６")
            .AppendLine(",   後６               = :後６")
            .AppendLine(",   先７               = :先７")
            .AppendLine(",   後７               = :後７")
            .AppendLine(",   先８               = :先８")
            .AppendLine(",   後８               = :後８")
            .AppendLine(",   先９               = :先９")
            .AppendLine(",   後９               = :後９")
            .AppendLine(",   先１０             = :先１０")
            .AppendLine(",   後１０             = :後１０")
            .AppendLine(",   先１１             = :先１１")
            .AppendLine(",   後１１             = :後１１")
            .AppendLine(",   先１２             = :先１２")
            .AppendLine(",   後１２             = :後１２")
            .AppendLine(",   先１３             = :先１３")
            .AppendLine(",   後１３             = :後１３")
            .AppendLine(",   先１４             = :先１４")
            .AppendLine(",   後１４             = :後１４")
            .AppendLine(",   先合計             = :先合計")
            .AppendLine(",   後合計             = :後合計")
            .AppendLine(",   先攻勝ち           = :先攻勝ち")
            .AppendLine(",   後攻勝ち           = :後攻勝ち")
            .AppendLine(",   チェック           = :チェック")
            .AppendLine("WHERE")
            .AppendLine("    試合番号           = :試合番号")
            .AppendLine("AND 試合日             = :試合日")

        End With
        Return DoInsert(_sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 試合情報を削除します
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Delete(ByVal gameNo As Integer) As Integer

        ' Removes every row whose 試合番号 equals gameNo; if none matches, nothing is removed.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("試合番号", DbType.Int16, gameNo)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            ' DELETE * is Access syntax. The asterisk names no particular columns, and whole rows
            ' are removed.
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :試合番号")
        End With
        Return DoDelete(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' 試合情報を削除します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Delete_ALL() As Integer

        ' Removes every row of 試合情報 with no condition and no parameter list.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
        End With
        Return DoDelete(sql.ToString())

    End Function

    ''' <summary>
    ''' チームデータが含まれる試合情報をすべて削除します
    ''' </summary>
    ''' <param name="teamNo">チームデータの番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function DeleteTeamNo(ByVal teamNo As Integer) As Integer

        Dim params As New NC.Fx.Data.FxParameterList
        With params
            ' One parameter is named by both placeholders in the subquery below.
            .Add("チーム番号", DbType.Int16, teamNo)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
            .AppendLine("WHERE")
            ' The subquery collects each game number in which the team played on either side. The
            ' outer DELETE then removes every row carrying one of those numbers, including any
            ' other row that shares such a number.
            .AppendLine("    試合番号 IN(SELECT DISTINCT")
            .AppendLine("                    試合番号")
            .AppendLine("                FROM")
            .AppendLine("                    試合情報")
            .AppendLine("                WHERE")
            .AppendLine("                    先攻チーム番号 = :チーム番号")
            .AppendLine("                OR  後攻チーム番号 = :チーム番号)")
        End With
        Return DoDelete(sql.ToString(), params)

    End Function


    ''' <summary>
    ''' タイブレークの設定を更新します
    ''' </summary>
    ''' <param name="newTieBreak">新しい設定値</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function UpdateTieBreak(ByVal newTieBreak As Integer) As Integer

        ' Applies one tie-break setting to many games at once, skipping rows whose コールド text marks
        ' their own tie-break.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("新タイブレーク", DbType.Int16, newTieBreak)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("UPDATE 試合情報 SET")
            .AppendLine("    試合タイブレーカー = :新タイブレーク")
            .AppendLine("WHERE")
            ' A row is updated when コールド is null or does not end with 回からタイブレーカー. Rows ending with
            ' that text keep their own 試合タイブレーカー. The null test is needed because NOT LIKE on a
            ' null gives null, which would leave those rows out.
            .AppendLine("    コールド IS NULL")
            ' The doubled quotes in the VB string put a double-quoted literal into the SQL, which
            ' Access reads as a string.
            .AppendLine("OR  コールド NOT LIKE ""%回からタイブレーカー""")
        End With
        Return DoUpdate(sql.ToString(), params)

    End Function

    Friend Function GetChampionship() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            ' When 先合計 is greater, the batting-first team wins. Otherwise, including equal totals
            ' or a null total, IIF takes its second branch and names the batting-second team. For
            ' example, totals 3 and 5 give 後攻チーム番号 as winner, and totals 4 and 4 give the same.
            .AppendLine("    IIF(先合計>後合計,先攻チーム番号,後攻チーム番号) AS 優勝チーム番号")
            ' The runner-up uses the same test with the branches swapped, so the two columns
            ' always name opposite sides of the same game.
            .AppendLine(",   IIF(先合計>後合計,後攻チーム番号,先攻チーム番号) AS 準優勝チーム番号")
            .AppendLine("FROM")
            .AppendLine("    試合情報")
            .AppendLine(" WHERE ")
            ' TRIM removes only leading and trailing spaces, so the spelling with an inner
            ' full-width space is listed separately. If several rows match, several winner and
            ' runner-up pairs are returned.
            .AppendLine(" (TRIM(第　回戦) = '決勝' ")
            .AppendLine("   OR ")
            .AppendLine("  TRIM(第　回戦) = '決　勝' )")
        End With

        Return DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' Third place is taken as every semifinal participant that is neither of the two given teams.
    ''' For example, semifinals 1 v 2 and 3 v 4, called with 1 and 3, return 2 and 4 in ascending
    ''' order.
    ''' </summary>
    Friend Function Getthird_place(ByVal no1TeamNo As Integer, ByVal no2TeamNo As Integer) As DataTable

        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("NO1チーム番号", DbType.Int16, no1TeamNo)
            .Add("NO2チーム番号", DbType.Int16, no2TeamNo)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" SELECT ")
            .AppendLine(" 三位チーム番号 ")
            .AppendLine(" FROM ")
            ' UNION ALL stacks the batting-first and batting-second team of every 準決勝 row into one
            ' column. Duplicates are kept, so a team found in two semifinal rows appears twice.
            .AppendLine(" ( ")
            .AppendLine(" SELECT ")
            .AppendLine(" 先攻チーム番号 AS 三位チーム番号")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 ")
            .AppendLine(" WHERE ")
            ' 準決勝 is matched with one spelling only, unlike the final, which accepts two.
            .AppendLine(" TRIM(第　回戦) = '準決勝' ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 後攻チーム番号 AS 三位チーム番号")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 ")
            .AppendLine(" WHERE ")
            .AppendLine(" TRIM(第　回戦) = '準決勝' ")
            .AppendLine(" ) ")
            .AppendLine(" WHERE ")
            ' A null team number makes both comparisons null, so that entry is dropped along with
            ' the two excluded teams.
            .AppendLine(" 三位チーム番号 <> :NO1チーム番号 AND 三位チーム番号 <> :NO2チーム番号")
            .AppendLine(" ORDER BY ")
            .AppendLine(" 三位チーム番号 ")
        End With

        Return DoFill(sql.ToString(), params)

    End Function

    ''' <summary>
    ''' Lists each game number that has at least one of six fields blank: 試合日, 球場名, either team
    ''' number, 開始時間 or 終了時間. DISTINCT returns each number once even when several rows share it.
    ''' </summary>
    Friend Function get_requiredItem_GameInfo() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(" FROM ")
            .AppendLine("  試合情報 ")
            .AppendLine("  WHERE ")
            .AppendLine("( ")
            ' Each field is tested two ways. Len(Trim(...)) = 0 catches text that is empty or only
            ' spaces. ISNULL(Trim(...)) catches nulls, because Trim of a null is null and the
            ' length test can never be true for it.
            .AppendLine("   Len(Trim(試合日)) = 0 ")
            .AppendLine("OR ")
            .AppendLine("   ISNULL(Trim(試合日)) ")
            .AppendLine(") ")
            .AppendLine("OR ")
            .AppendLine("( ")
            .AppendLine("   Len(Trim(球場名)) = 0 ")
            .AppendLine("OR ")
            .AppendLine("   ISNULL(Trim(球場名)) ")
            .AppendLine(") ")

            .AppendLine("OR ")
            .AppendLine("( ")
            .AppendLine("   Len(Trim(先攻チーム番号)) = 0 ")
            .AppendLine("OR ")
            .AppendLine("   ISNULL(Trim(先攻チーム番号)) ")
            .AppendLine(") ")
            .AppendLine("OR ")
            .AppendLine("( ")
            .AppendLine("   Len(Trim(後攻チーム番号)) = 0 ")
            .AppendLine("OR ")
            .AppendLine("   ISNULL(Trim(後攻チーム番号)) ")
            .AppendLine(") ")
            .AppendLine("OR ")
            .AppendLine("( ")
            .AppendLine("   Len(Trim(開始時間)) = 0 ")
            .AppendLine("OR ")
            .AppendLine("   ISNULL(Trim(開始時間)) ")
            .AppendLine(") ")
            .AppendLine("OR ")
            .AppendLine("( ")
            .AppendLine("   Len(Trim(終了時間)) = 0 ")
            .AppendLine("OR ")
            .AppendLine("   ISNULL(Trim(終了時間)) ")
            .AppendLine(") ")

            ' Results come in ascending game-number order so they can be shown as a list.
            .AppendLine("   ORDER BY ")
            .AppendLine("   試合番号 ")
        End With

        Return DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' gameNo 0, the default, means all games; any other value limits the result to that game
    ''' number.
    ''' </summary>
    Friend Function get_Checkresult(Optional ByVal gameNo As Integer = 0) As DataTable
        Dim params As New NC.Fx.Data.FxParameterList
        ' The parameter is added only when the WHERE clause is, so the list and the SQL stay in
        ' step. With 0, an empty list is passed to DoFill.
        If gameNo <> 0 Then
            With params
                .Add("試合番号", DbType.Int16, gameNo)
            End With
        End If

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チェック ")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 ")
            If gameNo <> 0 Then
                .AppendLine(" WHERE ")
                .AppendLine(" 試合番号 = :試合番号 ")
            End If
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
        End With
        Return DoFill(sql.ToString(), params)
    End Function

    ''' <summary>
    ''' Stores one check symbol for one game, chosen from checkresultkbn. For example, "2" stores Ｘ.
    ''' A null, empty or unknown code falls to Case Else.
    ''' </summary>
    Friend Function Update_TotalCheck(ByVal gameNo As Integer, ByVal checkresultkbn As String) As Integer

        Dim checkresult As String = String.Empty
        Select Case checkresultkbn
            Case "1"
                checkresult = "○"
            Case "2"
                checkresult = "Ｘ"
            Case "3"
                checkresult = "△"
            Case Else
                ' The fallback is a full-width space rather than an empty string, and the value
                ' skips NullHenkan, so this method never sets チェック to DBNull.
                checkresult = "　"
        End Select

        ' Parameter order matches the SQL: チェック in SET comes before 試合番号 in WHERE.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            .Add("チェック", DbType.String, checkresult)
            .Add("試合番号", DbType.Int16, gameNo)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" UPDATE 試合情報 ")
            .AppendLine(" SET ")
            .AppendLine(" チェック = :チェック")
            .AppendLine(" WHERE ")
            .AppendLine(" 試合番号 = :試合番号 ")
        End With
        Return DoUpdate(sql.ToString(), params)
    End Function

    ''' <summary>
    ''' nullの変換
    ''' </summary>
    ''' <param name="itemValue">変換対象</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function NullHenkan(ByVal itemValue As String) As Object
        ' Nothing or the empty string becomes DBNull.Value, and anything else is returned as the
        ' same string. Callers pass DataRow values through ToString, and a DBNull cell gives the
        ' empty string, so both null cells and empty text are stored as DBNull. A string of spaces
        ' is not empty and is passed on unchanged.
        If String.IsNullOrEmpty(itemValue) = True Then
            Return DBNull.Value
        End If
        Return itemValue
    End Function

End Class
