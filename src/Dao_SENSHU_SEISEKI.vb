' Reads, totals and rewrites rows of the 選手成績 table from a class built on FxDao. Each method
' builds one statement in a StringBuilder and hands it to DoFill, DoInsert, DoUpdate or DoDelete,
' together with an FxParameterList, a DataRow's values or a whole DataTable. Per-row writes find
' their row by 試合番号, チーム番号, 区分 and 背番号, and Update and UpdateTotalRecordOutputFlg also match 試合日.
' The 通算成績取込み済 flag ties three methods together: the table-based Insert writes '0',
' FillByTotalRecordOutputFlg reads only '0' rows, and UpdateTotalRecordOutputFlg sets '1' on rows
' passed back to it. The SQL uses Access syntax such as IIf, DISTINCTROW and DELETE *.
Option Strict On
Imports NC.Fx.Data

''' <summary>
''' All members are Friend, so only code in the same assembly can call them; connection state lives
''' in FxDao, and this class adds no fields of its own.
''' </summary>
Public Class Dao_SENSHU_SEISEKI
 Inherits FxDao

#Region " Contract "

    ''' <summary>
    ''' Each constructor only passes its argument to the matching FxDao constructor. Choosing the
    ''' connection or the transaction is left entirely to the base class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

#End Region

    ''' <summary>
    ''' Returns every column of every row, sorted by game, then team, then 区分, then 背番号, so one
    ''' team's rows for one game come out together. Null values are passed through unchanged, unlike
    ''' the per-game readers further down.
    ''' </summary>
    Friend Function FillAll() As DataTable

        Dim sql As New Text.StringBuilder

        With sql
            .AppendLine("SELECT")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("ORDER BY")
            .AppendLine("    試合番号")
            .AppendLine(",   チーム番号")
            .AppendLine(",   区分")
            .AppendLine(",   背番号")
        End With

        Return Me.DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' Returns one totals row for each team of a game, for a single 区分. A SUM query with no GROUP
    ''' BY always yields exactly one row, even when nothing matches. So the result always has two
    ''' rows: 先攻後攻 1 for teamNoS and 2 for teamNoK. The argument order here is gameNo, kbn, then the
    ''' two team numbers, which differs from FillByGameNo_Kbn_TeamNo.
    ''' </summary>
    Friend Function FillByGameNo_Kbn_TeamNoUnionAllSenkoKoko(ByVal gameNo As Integer, ByVal kbn As Integer, ByVal teamNoS As Integer, ByVal teamNoK As Integer) As DataTable

        Dim paramList As New FxParameterList

        ' Every placeholder in the SQL gets its own entry, so gameNo and kbn are each added twice,
        ' under the suffixes 1 and 2, in the same order the placeholders appear.
        With paramList
            .Add("gameNo1", DbType.Int16, gameNo)
            .Add("teamNoS", DbType.Int16, teamNoS)
            .Add("kbn1", DbType.Int16, kbn)
            .Add("gameNo2", DbType.Int16, gameNo)
            .Add("teamNoK", DbType.Int16, teamNoK)
            .Add("kbn2", DbType.Int16, kbn)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    1                                                    AS 先攻後攻")
            ' SUM gives Null when no row matches or when all values are Null. IIf turns that into
            ' 0, so a team with no rows for this 区分 shows 0 in every total instead of Null.
            .AppendLine(",   IIf(SUM(打席数) Is Null, 0, SUM(打席数))             AS 打席数計")
            .AppendLine(",   IIf(SUM(打数) Is Null, 0, SUM(打数))                 AS 打数計")
            .AppendLine(",   IIf(SUM(安打) Is Null, 0, SUM(安打))                 AS 安打計")
            .AppendLine(",   IIf(SUM(得点) Is Null, 0, SUM(得点))                 AS 得点計")
            .AppendLine(",   IIf(SUM(打点) Is Null, 0, SUM(打点))                 AS 打点計")
            .AppendLine(",   IIf(SUM(犠牲打バント) Is Null, 0, SUM(犠牲打バント)) AS 犠牲打バント計")
            .AppendLine(",   IIf(SUM(犠牲打フライ) Is Null, 0, SUM(犠牲打フライ)) AS 犠牲打フライ計")
            .AppendLine(",   IIf(SUM(四球) Is Null, 0, SUM(四球))                 AS 四球計")
            .AppendLine(",   IIf(SUM(死球) Is Null, 0, SUM(死球))                 AS 死球計")
            .AppendLine(",   IIf(SUM(三振) Is Null, 0, SUM(三振))                 AS 三振計")
            .AppendLine(",   IIf(SUM(盗塁) Is Null, 0, SUM(盗塁))                 AS 盗塁計")
            .AppendLine(",   IIf(SUM(残塁) Is Null, 0, SUM(残塁))                 AS 残塁計")
            ' The three columns are added per row before summing. A row where any of them is Null
            ' produces Null, and SUM skips that row. Example: 安打 2, 四球 Null, 死球 0 adds nothing to
            ' 出塁, not 2.
            .AppendLine(",   IIf(SUM(安打 + 四球 + 死球) Is Null, 0, SUM(安打 + 四球 + 死球)) AS 出塁")
            .AppendLine(",   IIf(SUM(打撃妨) Is Null, 0, SUM(打撃妨))             AS 打撃妨計")
            .AppendLine(",   IIf(SUM(本塁打) Is Null, 0, SUM(本塁打))             AS 本塁打計")
            .AppendLine(",   IIf(SUM(三塁打) Is Null, 0, SUM(三塁打))             AS 三塁打計")
            .AppendLine(",   IIf(SUM(二塁打) Is Null, 0, SUM(二塁打))             AS 二塁打計")
            .AppendLine(",   IIf(SUM(補殺) Is Null, 0, SUM(補殺))                 AS 補殺計")
            .AppendLine(",   IIf(SUM(刺殺) Is Null, 0, SUM(刺殺))                 AS 刺殺計")
            .AppendLine(",   IIf(SUM(失策) Is Null, 0, SUM(失策))                 AS 失策計")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    試合番号   = :gameNo1")
            .AppendLine("AND チーム番号 = :teamNoS")
            .AppendLine("AND 区分       = :kbn1")
            ' UNION ALL keeps both rows even when they are identical, for example when both teams
            ' total zero everywhere, so callers can always rely on two rows.
            .AppendLine("UNION ALL")
            .AppendLine("SELECT")
            .AppendLine("    2                                                    AS 先攻後攻")
            .AppendLine(",   IIf(SUM(打席数) Is Null, 0, SUM(打席数))             AS 打席数計")
            .AppendLine(",   IIf(SUM(打数) Is Null, 0, SUM(打数))                 AS 打数計")
            .AppendLine(",   IIf(SUM(安打) Is Null, 0, SUM(安打))                 AS 安打計")
            .AppendLine(",   IIf(SUM(得点) Is Null, 0, SUM(得点))                 AS 得点計")
            .AppendLine(",   IIf(SUM(打点) Is Null, 0, SUM(打点))                 AS 打点計")
            .AppendLine(",   IIf(SUM(犠牲打バント) Is Null, 0, SUM(犠牲打バント)) AS 犠牲打バント計")
            .AppendLine(",   IIf(SUM(犠牲打フライ) Is Null, 0, SUM(犠牲打フライ)) AS 犠牲打フライ計")
            .AppendLine(",   IIf(SUM(四球) Is Null, 0, SUM(四球))                 AS 四球計")
            .AppendLine(",   IIf(SUM(死球) Is Null, 0, SUM(死球))                 AS 死球計")
            .AppendLine(",   IIf(SUM(三振) Is Null, 0, SUM(三振))                 AS 三振計")
            .AppendLine(",   IIf(SUM(盗塁) Is Null, 0, SUM(盗塁))                 AS 盗塁計")
            .AppendLine(",   IIf(SUM(残塁) Is Null, 0, SUM(残塁))                 AS 残塁計")
            .AppendLine(",   IIf(SUM(安打 + 四球 + 死球) Is Null, 0, SUM(安打 + 四球 + 死球)) AS 出塁")
            .AppendLine(",   IIf(SUM(打撃妨) Is Null, 0, SUM(打撃妨))             AS 打撃妨計")
            .AppendLine(",   IIf(SUM(本塁打) Is Null, 0, SUM(本塁打))             AS 本塁打計")
            .AppendLine(",   IIf(SUM(三塁打) Is Null, 0, SUM(三塁打))             AS 三塁打計")
            .AppendLine(",   IIf(SUM(二塁打) Is Null, 0, SUM(二塁打))             AS 二塁打計")
            .AppendLine(",   IIf(SUM(補殺) Is Null, 0, SUM(補殺))                 AS 補殺計")
            .AppendLine(",   IIf(SUM(刺殺) Is Null, 0, SUM(刺殺))                 AS 刺殺計")
            .AppendLine(",   IIf(SUM(失策) Is Null, 0, SUM(失策))                 AS 失策計")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    試合番号   = :gameNo2")
            .AppendLine("AND チーム番号 = :teamNoK")
            .AppendLine("AND 区分       = :kbn2")
            ' The sort applies to the whole union and puts the teamNoS row (1) before the teamNoK
            ' row (2).
            .AppendLine("ORDER BY")
            .AppendLine("    先攻後攻")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Returns one team's per-player rows for one game and 区分, sorted by 記録番号. Stat columns turn
    ''' Null into 0. Position columns, 通算成績番号 and 出場試合 keep their stored values. 選手名 comes through a
    ''' LEFT JOIN, so a row with no matching player still appears, with 選手名 Null.
    ''' </summary>
    Friend Function FillByGameNo_Kbn_TeamNo(ByVal gameNo As Integer, ByVal teamNo As Integer, ByVal kbn As Integer) As DataTable

        Dim paramList As New FxParameterList

        With paramList
            .Add("gameNo", DbType.Int16, gameNo)
            .Add("teamNo", DbType.Int16, teamNo)
            .Add("kbn", DbType.Int16, kbn)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    選手成績.記録番号")
            .AppendLine(",   選手成績.区分")
            .AppendLine(",   選手成績.チーム番号")
            .AppendLine(",   選手成績.試合番号")
            .AppendLine(",   選手成績.背番号")
            .AppendLine(",   選手成績.左")
            .AppendLine(",   選手成績.位置１")
            .AppendLine(",   選手成績.位置２")
            .AppendLine(",   選手成績.位置３")
            .AppendLine(",   選手成績.位置END")
            .AppendLine(",   IIf(選手成績.打席数 Is Null, 0, 選手成績.打席数) AS 打席数")
            .AppendLine(",   IIf(選手成績.打数 Is Null, 0, 選手成績.打数) AS 打数")
            .AppendLine(",   IIf(選手成績.安打 Is Null, 0, 選手成績.安打) AS 安打")
            .AppendLine(",   IIf(選手成績.得点 Is Null, 0, 選手成績.得点) AS 得点")
            .AppendLine(",   IIf(選手成績.打点 Is Null, 0, 選手成績.打点) AS 打点")
            .AppendLine(",   IIf(選手成績.犠牲打バント Is Null, 0, 選手成績.犠牲打バント) AS 犠牲打バント")
            .AppendLine(",   IIf(選手成績.犠牲打フライ Is Null, 0, 選手成績.犠牲打フライ) AS 犠牲打フライ")
            .AppendLine(",   IIf(選手成績.四球 Is Null, 0, 選手成績.四球) AS 四球")
            .AppendLine(",   IIf(選手成績.死球 Is Null, 0, 選手成績.死球) AS 死球")
            .AppendLine(",   IIf(選手成績.三振 Is Null, 0, 選手成績.三振) AS 三振")
            .AppendLine(",   IIf(選手成績.盗塁 Is Null, 0, 選手成績.盗塁) AS 盗塁")
            .AppendLine(",   IIf(選手成績.残塁 Is Null, 0, 選手成績.残塁) AS 残塁")
            .AppendLine(",   IIf(選手成績.打撃妨 Is Null, 0, 選手成績.打撃妨) AS 打撃妨")
            .AppendLine(",   IIf(選手成績.本塁打 Is Null, 0, 選手成績.本塁打) AS 本塁打")
            .AppendLine(",   IIf(選手成績.三塁打 Is Null, 0, 選手成績.三塁打) AS 三塁打")
            .AppendLine(",   IIf(選手成績.二塁打 Is Null, 0, 選手成績.二塁打) AS 二塁打")
            .AppendLine(",   IIf(選手成績.補殺 Is Null, 0, 選手成績.補殺) AS 補殺")
            .AppendLine(",   IIf(選手成績.刺殺 Is Null, 0, 選手成績.刺殺) AS 刺殺")
            .AppendLine(",   IIf(選手成績.失策 Is Null, 0, 選手成績.失策) AS 失策")
            .AppendLine(",   選手.選手名")
            .AppendLine(",   選手成績.通算成績番号")
            .AppendLine(",   選手成績.出場試合")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("LEFT JOIN")
            .AppendLine("    選手 AS 選手")
            ' The join needs both チーム番号 and 背番号 to match, so the same 背番号 on another team never
            ' links to this row.
            .AppendLine("ON  選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("AND 選手成績.背番号     = 選手.背番号")
            .AppendLine("WHERE")
            .AppendLine("    選手成績.試合番号   = :gameNo")
            .AppendLine("AND 選手成績.チーム番号 = :teamNo")
            .AppendLine("AND 選手成績.区分       = :kbn")
            .AppendLine("ORDER BY")
            .AppendLine("    選手成績.記録番号")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Returns all games for one team with raw values, so Nulls are kept, not turned into 0. There
    ''' is no ORDER BY, so the row order is whatever the database returns.
    ''' </summary>
    Friend Function FillByTeamNo(ByVal teamNo As Integer) As DataTable
        Dim paramList As New FxParameterList

        With paramList
            .Add("teamNo", DbType.Int16, teamNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    記録番号")
            .AppendLine(",   区分")
            .AppendLine(",   チーム番号")
            .AppendLine(",   試合番号")
            .AppendLine(",   背番号")
            .AppendLine(",   左")
            .AppendLine(",   位置１")
            .AppendLine(",   位置２")
            .AppendLine(",   位置３")
            .AppendLine(",   位置END")
            .AppendLine(",   打席数")
            .AppendLine(",   打数")
            .AppendLine(",   安打")
            .AppendLine(",   得点")
            .AppendLine(",   打点")
            .AppendLine(",   犠牲打バント")
            .AppendLine(",   犠牲打フライ")
            .AppendLine(",   四球")
            .AppendLine(",   死球")
            .AppendLine(",   三振")
            .AppendLine(",   盗塁")
            .AppendLine(",   残塁")
            .AppendLine(",   打撃妨")
            .AppendLine(",   本塁打")
            .AppendLine(",   三塁打")
            .AppendLine(",   二塁打")
            .AppendLine(",   補殺")
            .AppendLine(",   刺殺")
            .AppendLine(",   失策")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :teamNo")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Returns every column for one player key, team plus 背番号, across all games. 背番号 is bound as a
    ''' String here, as it is in every method that filters on it.
    ''' </summary>
    Friend Function FillByTeamNoAndBackNo(ByVal teamNo As Integer, ByVal BackNo As String) As DataTable

        Dim paramList As New FxParameterList

        With paramList
            .Add("チーム番号", DbType.Int16, teamNo)
            .Add("背番号", DbType.String, BackNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :チーム番号")
            .AppendLine("AND 背番号     = :背番号")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Returns every row of one game, for all teams and every 区分, with raw values and no ORDER BY.
    ''' </summary>
    Friend Function FillByGameNo(ByVal gameNo As Integer) As DataTable
        Dim paramList As New FxParameterList

        With paramList
            .Add("gameNo", DbType.Int16, gameNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    記録番号")
            .AppendLine(",   区分")
            .AppendLine(",   チーム番号")
            .AppendLine(",   試合番号")
            .AppendLine(",   背番号")
            .AppendLine(",   左")
            .AppendLine(",   位置１")
            .AppendLine(",   位置２")
            .AppendLine(",   位置３")
            .AppendLine(",   位置END")
            .AppendLine(",   打席数")
            .AppendLine(",   打数")
            .AppendLine(",   安打")
            .AppendLine(",   得点")
            .AppendLine(",   打点")
            .AppendLine(",   犠牲打バント")
            .AppendLine(",   犠牲打フライ")
            .AppendLine(",   四球")
            .AppendLine(",   死球")
            .AppendLine(",   三振")
            .AppendLine(",   盗塁")
            .AppendLine(",   残塁")
            .AppendLine(",   打撃妨")
            .AppendLine(",   本塁打")
            .AppendLine(",   三塁打")
            .AppendLine(",   二塁打")
            .AppendLine(",   補殺")
            .AppendLine(",   刺殺")
            .AppendLine(",   失策")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :gameNo")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Lists rows not yet marked as taken into the running totals. Each row carries team name,
    ''' player name and batting order from joined tables. Its five key columns match the
    ''' placeholders in UpdateTotalRecordOutputFlg, so this table can be passed back there to set
    ''' the flag.
    ''' </summary>
    Friend Function FillByTotalRecordOutputFlg() As DataTable

        Dim sql As New Text.StringBuilder
        With sql

            .AppendLine("SELECT")
            .AppendLine("    選手成績.大会名")
            .AppendLine(",   選手成績.記録番号")
            .AppendLine(",   選手成績.試合番号")
            .AppendLine(",   選手成績.試合日")
            ' 先攻後攻 is 1 when the row's team equals 試合情報.先攻チーム番号, and 2 otherwise. If no 試合情報 row
            ' matches, the comparison is Null, IIf takes the false branch, and the result is 2.
            .AppendLine(",   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, 1, 2) AS 先攻後攻")
            .AppendLine(",   選手成績.チーム番号")
            .AppendLine(",   チーム.チーム名")
            .AppendLine(",   選手成績.区分")
            .AppendLine(",   選手成績.背番号")
            .AppendLine(",   選手.選手名")
            ' 通算成績番号 is selected twice: once from 選手 and again from 選手成績 further down. The two
            ' values can differ.
            .AppendLine(",   選手.通算成績番号 AS 通算成績番号")
            .AppendLine(",   選手成績.左")
            .AppendLine(",   選手成績.位置１")
            .AppendLine(",   選手成績.位置２")
            .AppendLine(",   選手成績.位置３")
            .AppendLine(",   選手成績.位置END")
            .AppendLine(",   IIf(選手成績.打席数 Is Null, 0, 選手成績.打席数) AS 打席数")
            .AppendLine(",   IIf(選手成績.打数 Is Null, 0, 選手成績.打数) AS 打数")
            .AppendLine(",   IIf(選手成績.安打 Is Null, 0, 選手成績.安打) AS 安打")
            .AppendLine(",   IIf(選手成績.得点 Is Null, 0, 選手成績.得点) AS 得点")
            .AppendLine(",   IIf(選手成績.打点 Is Null, 0, 選手成績.打点) AS 打点")
            .AppendLine(",   IIf(選手成績.犠牲打バント Is Null, 0, 選手成績.犠牲打バント) AS 犠牲打バント")
            .AppendLine(",   IIf(選手成績.犠牲打フライ Is Null, 0, 選手成績.犠牲打フライ) AS 犠牲打フライ")
            .AppendLine(",   IIf(選手成績.四球 Is Null, 0, 選手成績.四球) AS 四球")
            .AppendLine(",   IIf(選手成績.死球 Is Null, 0, 選手成績.死球) AS 死球")
            .AppendLine(",   IIf(選手成績.三振 Is Null, 0, 選手成績.三振) AS 三振")
            .AppendLine(",   IIf(選手成績.盗塁 Is Null, 0, 選手成績.盗塁) AS 盗塁")
            .AppendLine(",   IIf(選手成績.残塁 Is Null, 0, 選手成績.残塁) AS 残塁")
            .AppendLine(",   IIf(選手成績.打撃妨 Is Null, 0, 選手成績.打撃妨) AS 打撃妨")
            .AppendLine(",   IIf(選手成績.本塁打 Is Null, 0, 選手成績.本塁打) AS 本塁打")
            .AppendLine(",   IIf(選手成績.三塁打 Is Null, 0, 選手成績.三塁打) AS 三塁打")
            .AppendLine(",   IIf(選手成績.二塁打 Is Null, 0, 選手成績.二塁打) AS 二塁打")
            .AppendLine(",   IIf(選手成績.補殺 Is Null, 0, 選手成績.補殺) AS 補殺")
            .AppendLine(",   IIf(選手成績.刺殺 Is Null, 0, 選手成績.刺殺) AS 刺殺")
            .AppendLine(",   IIf(選手成績.失策 Is Null, 0, 選手成績.失策) AS 失策")
            .AppendLine(",   選手成績.通算成績番号")
            .AppendLine(",   選手成績.通算成績取込み済")
            .AppendLine("FROM")
            ' Access requires each earlier join to be wrapped in parentheses when several joins
            ' are chained, which is why the nested brackets wrap the first two joins.
            .AppendLine("    ((選手成績")
            .AppendLine("LEFT JOIN")
            .AppendLine("    選手 AS 選手")
            .AppendLine("ON  選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("AND 選手成績.背番号     = 選手.背番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS チーム")
            .AppendLine("ON  選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("    試合情報 AS 試合情報")
            .AppendLine("ON  選手成績.試合番号 = 試合情報.試合番号")   '★★★2018/08/15 add 試合日の比較
            .AppendLine("AND 選手成績.試合日   = 試合情報.試合日")   '★★★2018/08/15 add 試合日の比較
            .AppendLine("WHERE")
            ' The flag is stored as text and compared with '0'. Rows holding Null or any other
            ' value are left out.
            .AppendLine("    選手成績.通算成績取込み済 = '0'")
            .AppendLine("ORDER BY")
            .AppendLine("    選手成績.試合番号")
            .AppendLine(",   選手成績.チーム番号")
            .AppendLine(",   選手成績.区分")
            .AppendLine(",   選手成績.背番号")
        End With

        Return Me.DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' Removes one team's rows of one 区分 in one game. Other teams in the same game, and the other
    ''' 区分 for this team, are kept. The count or result from DoDelete is returned as is.
    ''' </summary>
    Friend Function Delete(ByVal gameNo As Integer, ByVal teamNo As Integer, ByVal kbn As Integer) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("gameNo", DbType.Int16, gameNo)
            .Add("teamNo", DbType.Int16, teamNo)
            .Add("kbn", DbType.Int16, kbn)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    試合番号   = :gameNo")
            .AppendLine("AND チーム番号 = :teamNo")
            .AppendLine("AND 区分       = :kbn")
        End With

        Return Me.DoDelete(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Has no WHERE clause, so it empties the whole table for every game and team.
    ''' </summary>
    Friend Function Delete_ALL() As Integer

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
        End With

        Return Me.DoDelete(sql.ToString())

    End Function


    ''' <summary>
    ''' Inserts the rows of dt for one game, team and 区分. The fixed parts are built into the SQL
    ''' text, while the colon placeholders take their values from dt through DoInsert. As a result,
    ''' every row written by one call shares the same 区分, チーム番号, 試合番号, 試合日 and 大会名.
    ''' </summary>
    Friend Function Insert(ByVal gameNo As Integer, ByVal teamNo As Integer, ByVal kbn As Integer, ByVal gameDate As String, ByVal taikaiNm As String, ByVal dt As DataTable) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("gameNo", DbType.Int16, gameNo)
            .Add("teamNo", DbType.Int16, teamNo)
            .Add("kbn", DbType.Int16, kbn)
            .Add("gameDate", DbType.String, gameDate)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("INSERT INTO 選手成績(")
            .AppendLine("    区分")
            .AppendLine(",   チーム番号")
            .AppendLine(",   試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   補殺")
            .AppendLine(",   刺殺")
            .AppendLine(",   失策")
            .AppendLine(",   左")
            .AppendLine(",   位置１")
            .AppendLine(",   位置２")
            .AppendLine(",   位置３")
            .AppendLine(",   位置END")
            .AppendLine(",   背番号")
            .AppendLine(",   打席数")
            .AppendLine(",   打数")
            .AppendLine(",   安打")
            .AppendLine(",   得点")
            .AppendLine(",   打点")
            .AppendLine(",   犠牲打バント")
            .AppendLine(",   犠牲打フライ")
            .AppendLine(",   四球")
            .AppendLine(",   死球")
            .AppendLine(",   三振")
            .AppendLine(",   本塁打")
            .AppendLine(",   打撃妨")
            .AppendLine(",   盗塁")
            .AppendLine(",   残塁")
            .AppendLine(",   三塁打")
            .AppendLine(",   二塁打")
            .AppendLine(",   通算成績番号")
            .AppendLine(",   通算成績取込み済")
            .AppendLine(",   出場試合")
            .AppendLine(",   大会名")
            .AppendLine(")VALUES(")
            ' The Integer arguments are joined into the text as plain digits. For example, kbn 1,
            ' teamNo 12 and gameNo 3 produce the values 1, 12 and 3 with no quotes.
            .AppendLine("    " & kbn)
            .AppendLine(",   " & teamNo)
            .AppendLine(",   " & gameNo)
            ' Replace doubles each single quote before wrapping the value in quotes. For example,
            ' gameDate A'B is written as 'A''B'.
            .AppendLine(",   '" & Replace(gameDate, "'", "''") & "'")
            ' Only 区分 1 binds the four position columns from dt. Any other 区分, for example 2,
            ' writes empty strings into them instead.
            If kbn = 1 Then
                .AppendLine(",   :補殺")
                .AppendLine(",   :刺殺")
                .AppendLine(",   :失策")
                .AppendLine(",   :左")
                .AppendLine(",   :位置１")
                .AppendLine(",   :位置２")
                .AppendLine(",   :位置３")
                .AppendLine(",   :位置END")
                .AppendLine(",   :背番号")
                .AppendLine(",   :打席数")
                .AppendLine(",   :打数")
                .AppendLine(",   :安打")
                .AppendLine(",   :得点")
                .AppendLine(",   :打点")
                .AppendLine(",   :犠牲打バント")
                .AppendLine(",   :犠牲打フライ")
                .AppendLine(",   :四球")
                .AppendLine(",   :死球")
                .AppendLine(",   :三振")
                .AppendLine(",   :本塁打")
                .AppendLine(",   :打撃妨")
                .AppendLine(",   :盗塁")
                .AppendLine(",   :残塁")
                .AppendLine(",   :三塁打")
                .AppendLine(",   :二塁打")
                .AppendLine(",   :通算成績番号")
            Else
                '成績（守備）のINSERTシーン
                .AppendLine(",   :補殺")
                .AppendLine(",   :刺殺")
                .AppendLine(",   :失策")
                .AppendLine(",   :左")
                ' These are empty strings, not Null. get_position's LEN(位置) <> 0 filter therefore
                ' drops them, as it drops Null.
                .AppendLine(",   ''")
                .AppendLine(",   ''")
                .AppendLine(",   ''")
                .AppendLine(",   ''")
                .AppendLine(",   :背番号")
                .AppendLine(",   :打席数")
                .AppendLine(",   :打数")
                .AppendLine(",   :安打")
                .AppendLine(",   :得点")
                .AppendLine(",   :打点")
                .AppendLine(",   :犠牲打バント")
                .AppendLine(",   :犠牲打フライ")
                .AppendLine(",   :四球")
                .AppendLine(",   :死球")
                .AppendLine(",   :三振")
                .AppendLine(",   :本塁打")
                .AppendLine(",   :打撃妨")
                .AppendLine(",   :盗塁")
                .AppendLine(",   :残塁")
                .AppendLine(",   :三塁打")
                .AppendLine(",   :二塁打")
                .AppendLine(",   :通算成績番号")
            End If
            ' Every row inserted here starts with the flag '0', so FillByTotalRecordOutputFlg
            ' picks it up until UpdateTotalRecordOutputFlg sets it to '1'.
            .AppendLine(",   '0'")
            .AppendLine(",   :出場試合")
            ' 大会名 is quoted the same way as 試合日, with single quotes doubled.
            .AppendLine(",   '" & Replace(taikaiNm, "'", "''") & "'")
            .AppendLine(")")
        End With

        Return Me.DoInsert(sql.ToString(), dt)

    End Function


    ''' <summary>
    ''' Inserts one DataRow with every value taken from the row itself, including 通算成績取込み済. Unlike
    ''' the other overload, it does not write 大会名. Each value passes through NullHenkan, so both
    ''' DBNull and empty strings in the row are stored as Null.
    ''' </summary>
    Friend Function Insert(ByVal dr As DataRow) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("区分", DbType.Int16, NullHenkan(dr("区分").ToString()))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("チーム番号").ToString()))
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString()))
            .Add("試合日", DbType.String, NullHenkan(dr("試合日").ToString()))
            .Add("補殺", DbType.Int16, NullHenkan(dr("補殺").ToString()))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("刺殺").ToString()))
            .Add("失策", DbType.Int16, NullHenkan(dr("失策").ToString()))
            .Add("左", DbType.String, NullHenkan(dr("左").ToString()))
            .Add("位置１", DbType.String, NullHenkan(dr("位置１").ToString()))
            .Add("位置２", DbType.String, NullHenkan(dr("位置２").ToString()))
            .Add("位置３", DbType.String, NullHenkan(dr("位置３").ToString()))
            .Add("位置END", DbType.String, NullHenkan(dr("位置END").ToString()))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString()))
            .Add("打席数", DbType.Int16, NullHenkan(dr("打席数").ToString()))
            .Add("打数", DbType.Int16, NullHenkan(dr("打数").ToString()))
            .Add("安打", DbType.Int16, NullHenkan(dr("安打").ToString()))
            .Add("得点", DbType.Int16, NullHenkan(dr("得点").ToString()))
            .Add("打点", DbType.Int16, NullHenkan(dr("打点").ToString()))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("犠牲打バント").ToString()))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("犠牲打フライ").ToString()))
            .Add("四球", DbType.Int16, NullHenkan(dr("四球").ToString()))
            .Add("死球", DbType.Int16, NullHenkan(dr("死球").ToString()))
            .Add("三振", DbType.Int16, NullHenkan(dr("三振").ToString()))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("本塁打").ToString()))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("打撃妨").ToString()))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("盗塁").ToString()))
            .Add("残塁", DbType.Int16, NullHenkan(dr("残塁").ToString()))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("三塁打").ToString()))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("二塁打").ToString()))
            ' Only 通算成績番号 is trimmed first, so a value of spaces only becomes an empty string and
            ' then Null. In other columns a space stays a space.
            .Add("通算成績番号", DbType.Int32, NullHenkan(Trim(dr("通算成績番号").ToString())))
            .Add("通算成績取込み済", DbType.String, NullHenkan(dr("通算成績取込み済").ToString()))
            .Add("出場試合", DbType.Int16, NullHenkan(dr("出場試合").ToString()))
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("INSERT INTO 選手成績(")
            .AppendLine("    区分")
            .AppendLine(",   チーム番号")
            .AppendLine(",   試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   補殺")
            .AppendLine(",   刺殺")
            .AppendLine(",   失策")
            .AppendLine(",   左")
            .AppendLine(",   位置１")
            .AppendLine(",   位置２")
            .AppendLine(",   位置３")
            .AppendLine(",   位置END")
            .AppendLine(",   背番号")
            .AppendLine(",   打席数")
            .AppendLine(",   打数")
            .AppendLine(",   安打")
            .AppendLine(",   得点")
            .AppendLine(",   打点")
            .AppendLine(",   犠牲打バント")
            .AppendLine(",   犠牲打フライ")
            .AppendLine(",   四球")
            .AppendLine(",   死球")
            .AppendLine(",   三振")
            .AppendLine(",   本塁打")
            .AppendLine(",   打撃妨")
            .AppendLine(",   盗塁")
            .AppendLine(",   残塁")
            .AppendLine(",   三塁打")
            .AppendLine(",   二塁打")
            .AppendLine(",   通算成績番号")
            .AppendLine(",   通算成績取込み済")
            .AppendLine(",   出場試合")
            .AppendLine(")VALUES(")
            .AppendLine("    :区分")
            .AppendLine(",   :チーム番号")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :補殺")
            .AppendLine(",   :刺殺")
            .AppendLine(",   :失策")
            .AppendLine(",   :左")
            .AppendLine(",   :位置１")
            .AppendLine(",   :位置２")
            .AppendLine(",   :位置３")
            .AppendLine(",   :位置END")
            .AppendLine(",   :背番号")
            .AppendLine(",   :打席数")
            .AppendLine(",   :打数")
            .AppendLine(",   :安打")
            .AppendLine(",   :得点")
            .AppendLine(",   :打点")
            .AppendLine(",   :犠牲打バント")
            .AppendLine(",   :犠牲打フライ")
            .AppendLine(",   :四球")
            .AppendLine(",   :死球")
            .AppendLine(",   :三振")
            .AppendLine(",   :本塁打")
            .AppendLine(",   :打撃妨")
            .AppendLine(",   :盗塁")
            .AppendLine(",   :残塁")
            .AppendLine(",   :三塁打")
            .AppendLine(",   :二塁打")
            .AppendLine(",   :通算成績番号")
            .AppendLine(",   :通算成績取込み済")
            .AppendLine(",   :出場試合")
            .AppendLine(")")
        End With

        ' The Catch rethrows with Throw, so the caller receives the original exception and its
        ' stack trace unchanged.
        Try
            Return Me.DoInsert(sql.ToString(), paramList)
        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Updates every stat, position and flag column of one row. The row is found by 試合番号, 試合日,
    ''' チーム番号, 区分 and 背番号, so those key columns can't be changed here. If a key value in dr is
    ''' empty, it becomes DBNull, "= Null" is never true, and no row is updated.
    ''' </summary>
    Friend Function Update(ByVal dr As DataRow) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("補殺", DbType.Int16, NullHenkan(dr("補殺").ToString()))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("刺殺").ToString()))
            .Add("失策", DbType.Int16, NullHenkan(dr("失策").ToString()))
            .Add("左", DbType.String, NullHenkan(dr("左").ToString()))
            .Add("位置１", DbType.String, NullHenkan(dr("位置１").ToString()))
            .Add("位置２", DbType.String, NullHenkan(dr("位置２").ToString()))
            .Add("位置３", DbType.String, NullHenkan(dr("位置３").ToString()))
            .Add("位置END", DbType.String, NullHenkan(dr("位置END").ToString()))
            .Add("打席数", DbType.Int16, NullHenkan(dr("打席数").ToString()))
            .Add("打数", DbType.Int16, NullHenkan(dr("打数").ToString()))
            .Add("安打", DbType.Int16, NullHenkan(dr("安打").ToString()))
            .Add("得点", DbType.Int16, NullHenkan(dr("得点").ToString()))
            .Add("打点", DbType.Int16, NullHenkan(dr("打点").ToString()))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("犠牲打バント").ToString()))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("犠牲打フライ").ToString()))
            .Add("四球", DbType.Int16, NullHenkan(dr("四球").ToString()))
            .Add("死球", DbType.Int16, NullHenkan(dr("死球").ToString()))
            .Add("三振", DbType.Int16, NullHenkan(dr("三振").ToString()))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("本塁打").ToString()))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("打撃妨").ToString()))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("盗塁").ToString()))
            .Add("残塁", DbType.Int16, NullHenkan(dr("残塁").ToString()))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("三塁打").ToString()))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("二塁打").ToString()))
            .Add("通算成績番号", DbType.Int32, NullHenkan(Trim(dr("通算成績番号").ToString())))
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString()))
            .Add("試合日", DbType.String, NullHenkan(dr("試合日").ToString()))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("チーム番号").ToString()))

            .Add("区分", DbType.Int16, NullHenkan(dr("区分").ToString()))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString()))
            .Add("通算成績取込み済", DbType.String, NullHenkan(dr("通算成績取込み済").ToString()))
            .Add("出場試合", DbType.Int16, NullHenkan(dr("出場試合").ToString()))
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("UPDATE 選手成績 SET")
            .AppendLine("    補殺             = :補殺")
            .AppendLine(",   刺殺             = :刺殺")
            .AppendLine(",   失策             = :失策")
            .AppendLine(",   左               = :左")
            .AppendLine(",   位置１           = :位置１")
            .AppendLine(",   位置２           = :位置２")
            .AppendLine(",   位置３           = :位置３")
            .AppendLine(",   位置END          = :位置END")
            .AppendLine(",   打席数           = :打席数")
            .AppendLine(",   打数             = :打数")
            .AppendLine(",   安打             = :安打")
            .AppendLine(",   得点             = :得点")
            .AppendLine(",   打点             = :打点")
            .AppendLine(",   犠牲打バント     = :犠牲打バント")
            .AppendLine(",   犠牲打フライ     = :犠牲打フライ")
            .AppendLine(",   四球             = :四球")
            .AppendLine(",   死球             = :死球")
            .AppendLine(",   三振             = :三振")
            .AppendLine(",   本塁打           = :本塁打")
            .AppendLine(",   打撃妨           = :打撃妨")
            .AppendLine(",   盗塁             = :盗塁")
            .AppendLine(",   残塁             = :残塁")
            .AppendLine(",   三塁打           = :三塁打")
            .AppendLine(",   二塁打           = :二塁打")
            .AppendLine(",   通算成績番号     = :通算成績番号")
            .AppendLine(",   通算成績取込み済 = :通算成績取込み済")
            .AppendLine(",   出場試合         = :出場試合")
            .AppendLine("WHERE")
            .AppendLine("    試合番号         = :試合番号")
            .AppendLine("AND 試合日           = :試合日")
            .AppendLine("AND チーム番号       = :チーム番号")
            .AppendLine("AND 区分             = :区分")
            .AppendLine("AND 背番号           = :背番号")
        End With

        Return Me.DoUpdate(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Moves every row with TeamNoOld to TeamNoNew, across all games and every 区分. If TeamNoNew
    ''' already has rows, both sets share that number afterwards.
    ''' </summary>
    Friend Function UpdateTeamNo(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("TeamNoNew", DbType.Int16, TeamNoNew)
            .Add("TeamNoOld", DbType.Int16, TeamNoOld)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("UPDATE 選手成績 SET")
            .AppendLine("    チーム番号 = :TeamNoNew")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :TeamNoOld")
        End With

        Return Me.DoUpdate(sql.ToString(), paramList)

    End Function
    ''' <summary>
    ''' Changes one player's 背番号 within a team across all games. Rows with the same old 背番号 on other
    ''' teams are left alone.
    ''' </summary>
    Friend Function UpdateTeamNoAndBackNo(ByVal teamNo As Integer, ByVal oldBackNo As String, ByVal newBackNo As String) As DataTable

        Dim paramList As New FxParameterList

        With paramList
            .Add("新背番号", DbType.String, newBackNo)
            .Add("チーム番号", DbType.Int16, teamNo)
            .Add("旧背番号", DbType.String, oldBackNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("UPDATE 選手成績 SET")
            .AppendLine("    背番号     = :新背番号")
            .AppendLine("WHERE")
            .AppendLine("    チーム番号 = :チーム番号")
            .AppendLine("AND 背番号     = :旧背番号")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Sets the flag to '1' for each row of dt. The placeholders use the key column names, so dt
    ''' needs 試合番号, 試合日, チーム番号, 区分 and 背番号 columns, as in the table FillByTotalRecordOutputFlg
    ''' returns.
    ''' </summary>
    Friend Function UpdateTotalRecordOutputFlg(ByVal dt As DataTable) As Integer

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("UPDATE 選手成績 SET")
            .AppendLine("    通算成績取込み済 = '1'")
            .AppendLine("WHERE")
            .AppendLine("    試合番号     = :試合番号")
            .AppendLine("AND 試合日       = :試合日")
            .AppendLine("AND チーム番号   = :チーム番号")
            .AppendLine("AND 区分         = :区分")
            .AppendLine("AND 背番号       = :背番号")
        End With

        Return Me.DoUpdate(sql.ToString(), dt)

    End Function
    ''' <summary>
    ''' Removes every row of one game, for all teams and every 区分.
    ''' </summary>
    Friend Function Delete(ByVal gameNo As Integer) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("gameNo", DbType.Int16, gameNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    試合番号   = :gameNo")
        End With

        Return Me.DoDelete(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Rows with gameNoOld get the new number and the new date in one statement. Rows that already
    ''' have gameNoNew are left as they are.
    ''' </summary>
    Friend Function UpdateGameNo(ByVal gameNoOld As Integer, ByVal gameNoNew As Integer, ByVal gameDayNew As String) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("gameDayNew", DbType.String, gameDayNew)   '2015/07/11 ★★★
            .Add("gameNoNew", DbType.Int16, gameNoNew)
            .Add("gameNoOld", DbType.Int16, gameNoOld)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("UPDATE 選手成績 SET")
            .AppendLine("    試合日   = :gameDayNew")    '2015/07/11 ★★★
            .AppendLine(",   試合番号 = :gameNoNew")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :gameNoOld")
        End With

        Return Me.DoUpdate(sql.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Deletes every row of each game the team took part in, including the opposing team's rows.
    ''' For example, if team 3 played games 1 and 4, all rows of games 1 and 4 are removed.
    ''' </summary>
    Friend Function DeleteTeamNo(ByVal TeamNo As Integer) As Integer

        Dim paramList As New FxParameterList

        With paramList
            .Add("チーム番号", DbType.Int16, TeamNo)
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    選手成績")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 IN(SELECT DISTINCT")
            .AppendLine("                    試合番号")
            .AppendLine("                FROM")
            .AppendLine("                    選手成績")
            .AppendLine("                WHERE")
            .AppendLine("                    チーム番号 = :チーム番号)")
        End With

        Return Me.DoDelete(sql.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Turns Nothing or an empty string into DBNull.Value and returns any other string unchanged. A
    ''' string of spaces is therefore kept as is.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object

        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        End If

        Return itemValue

    End Function


    ''' <summary>
    ''' Totals 区分 2 rows per team and per player name, with an optional list of teams to include. If
    ''' teamNo is empty, no team filter is added and all teams appear. Results are grouped by team
    ''' order, with team rank 0 placed last.
    ''' </summary>
    Friend Function GetKirokuNo5(ByRef teamNo As ArrayList) As DataTable

        Dim sSQL As New System.Text.StringBuilder()
        Dim sWhere As New System.Text.StringBuilder()
        Dim paramList As New FxParameterList()

        Dim wSpr As String = String.Empty
        Dim i As Integer

        ''チームNo.のIN句作成
        If teamNo.Count > 0 Then
            ' The AND clause joins onto WHERE 選手成績.区分=2, which is always present, so appending it
            ' after that line is always valid.
            sWhere.AppendLine(" AND ")
            sWhere.AppendLine("    選手成績.チーム番号 IN(")
            For i = 0 To teamNo.Count - 1
                ' Entries whose string form is empty are skipped and get no placeholder.
                If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                    ' The placeholder name uses the loop index i, so skipped entries leave gaps,
                    ' for example teamNo0 and then teamNo2. Each name matches the parameter added
                    ' next to it.
                    sWhere.AppendLine(wSpr & ":teamNo" & i)
                    paramList.Add("teamNo" & i, DbType.Int16, teamNo(i))
                    ' The separator starts empty, so the first placeholder has no leading comma
                    ' and each later one gets a comma.
                    wSpr = ","
                End If
            Next
            sWhere.AppendLine(")")
        End If

        With sSQL
            ' DISTINCTROW is Access syntax that removes rows duplicated across whole source
            ' records.
            .AppendLine("SELECT DISTINCTROW")
            ' The tournament name is read through MAX from the 大会名 table, so it fits into the
            ' grouped select.
            .AppendLine("    MAX(SELECT 大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   チーム.順位")
            .AppendLine(",   チーム.チーム番号")
            .AppendLine(",   チーム.チーム名")
            ' 左 values of ○ or L map to "L", and anything else maps to a space. Since "L" sorts
            ' after " ", MAX gives "L" when any of the player's rows has ○ or L.
            .AppendLine(",   MAX(IIF(選手成績.左=""○"",""L"",IIF(選手成績.左=""L"",""L"","" ""))) AS 投方")
            .AppendLine(",   選手.選手名 AS 氏名")
            ' The query groups by 選手名, not 背番号, so MAX picks one 背番号 for the name.
            .AppendLine(",   MAX(選手.背番号) AS 背番号")
            .AppendLine(", 	 SUM(選手成績.補殺) AS 回数　投球")
            ' Null 刺殺 values become 0 before summing. The other sums rely on SUM skipping Null
            ' values.
            .AppendLine(", 	 SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])) AS ｎ　投球")
            .AppendLine(", 	 SUM(選手成績.打席数) AS 打者")
            .AppendLine(", 	 SUM(選手成績.打数) AS 打数")
            .AppendLine(", 	 SUM(選手成績.安打) AS 被安打")
            .AppendLine(", 	 SUM(選手成績.得点) AS 失点")
            .AppendLine(", 	 SUM(選手成績.打点) AS 自責点")
            .AppendLine(", 	 SUM(選手成績.犠牲打バント) AS 被犠牲打バント")
            .AppendLine(", 	 SUM(選手成績.犠牲打フライ) AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(選手成績.四球) AS 与四球")
            .AppendLine(", 	 SUM(選手成績.死球) AS 与死球")
            .AppendLine(", 	 SUM(選手成績.三振) AS 奪三振")
            .AppendLine(", 	 SUM(選手成績.本塁打) AS 被本塁打")
            .AppendLine(", 	 SUM(選手成績.打撃妨) AS 打撃妨害")
            .AppendLine(", 	 SUM(選手成績.失策) AS 暴投")
            .AppendLine(", 	 SUM(選手成績.残塁) AS 不正投球")
            .AppendLine(", 	 SUM(選手成績.盗塁) AS 投球数")
            ' 防御率 is SUM(打点) divided by (SUM(補殺) + SUM(刺殺)/3), times 7, or 0 when 補殺 plus 刺殺 is
            ' zero. Example: 打点 4, 補殺 10, 刺殺 2 gives 4 / 10.667 × 7 = 2.625.
            .AppendLine(",   IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7) AS 防御率")
            .AppendLine(", 	 SUM(選手成績.三塁打) AS 勝利数")
            .AppendLine(", 	 SUM(選手成績.二塁打) AS 敗戦数")
            ' 勝利率 is SUM(三塁打) divided by (SUM(三塁打) + SUM(二塁打)), or 0 when both are zero. Example:
            ' 3 and 1 give 0.75.
            .AppendLine(", 	IIF((SUM(選手成績.三塁打)+SUM(選手成績.二塁打))=0,0, SUM(選手成績.三塁打)/(SUM(選手成績.三塁打)+SUM(選手成績.二塁打))) AS 勝利率")
            .AppendLine(", 	 SUM(選手成績.出場試合) AS 試合数")

            .AppendLine("FROM")
            .AppendLine("	 (選手成績")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 チーム")
            .AppendLine("ON")
            .AppendLine("	 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 選手")
            .AppendLine("ON")
            .AppendLine("	 (選手成績.背番号 = 選手.背番号)")
            .AppendLine("AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("WHERE")
            ' Only 区分 2 rows are counted, and the team filter is added after this line.
            .AppendLine("    選手成績.区分=2")
            If sWhere.Length > 0 Then
                .AppendLine(sWhere.ToString())
            End If
            ' One output row per 選手名 within a team. Two players on the same team with the same
            ' name fold into one row. Rows with no matching 選手 group together under a Null name.
            .AppendLine("GROUP BY")
            .AppendLine(" 	 チーム.順位")
            .AppendLine(",	 チーム.チーム番号")
            .AppendLine(",	 チーム.チーム名")
            .AppendLine(", 	 選手.選手名")
            .AppendLine("ORDER BY")
            ' A 順位 of 0 sorts as 99, which puts teams without a rank after ranks 1 to 98.
            .AppendLine(" 	 IIF([チーム].[順位]=0,99,[チーム].[順位])")
            .AppendLine(",	 チーム.チーム番号")
            .AppendLine(", 	 チーム.チーム名")
            ' Within a team, the largest 補殺 total comes first. Ties are broken by the 防御率
            ' expression, lowest first.
            .AppendLine(",   SUM(選手成績.補殺) DESC")
            .AppendLine(", 	 IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7)")
        End With

        Return Me.DoFill(sSQL.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Same totals as GetKirokuNo5, but for all teams at once, without 順位. Only players whose 補殺
    ''' plus a third of 刺殺 reaches kiteiTokyuInning are kept, and they are ranked together across
    ''' teams.
    ''' </summary>
    Friend Function GetKirokuNo5_2(ByVal kiteiTokyuInning As Integer) As DataTable

        Dim sSQL As New System.Text.StringBuilder()
        Dim paramList As New FxParameterList()

        With paramList
            .Add("規定投球イニング", DbType.Int16, kiteiTokyuInning)
        End With


        With sSQL

            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    MAX(SELECT 大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   チーム.チーム番号")
            .AppendLine(",   チーム.チーム名")
            .AppendLine(",   MAX(IIF(選手成績.左=""○"",""L"",IIF(選手成績.左=""L"",""L"","" ""))) AS 投方")
            .AppendLine(",   選手.選手名 AS 氏名")
            .AppendLine(",   MAX(選手.背番号) AS 背番号")
            .AppendLine(", 	 SUM(選手成績.補殺) AS 回数　投球")
            .AppendLine(", 	 SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])) AS ｎ　投球")
            .AppendLine(", 	 SUM(選手成績.打席数) AS 打者")
            .AppendLine(", 	 SUM(選手成績.打数) AS 打数")
            .AppendLine(", 	 SUM(選手成績.安打) AS 被安打")
            .AppendLine(", 	 SUM(選手成績.得点) AS 失点")
            .AppendLine(", 	 SUM(選手成績.打点) AS 自責点")
            .AppendLine(", 	 SUM(選手成績.犠牲打バント) AS 被犠牲打バント")
            .AppendLine(", 	 SUM(選手成績.犠牲打フライ) AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(選手成績.四球) AS 与四球")
            .AppendLine(", 	 SUM(選手成績.死球) AS 与死球")
            .AppendLine(", 	 SUM(選手成績.三振) AS 奪三振")
            .AppendLine(", 	 SUM(選手成績.本塁打) AS 被本塁打")
            .AppendLine(", 	 SUM(選手成績.打撃妨) AS 打撃妨害")
            .AppendLine(", 	 SUM(選手成績.失策) AS 暴投")
            .AppendLine(", 	 SUM(選手成績.残塁) AS 不正投球")
            .AppendLine(", 	 SUM(選手成績.盗塁) AS 投球数")
            .AppendLine(",   IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7) AS 防御率")
            .AppendLine(", 	 SUM(選手成績.三塁打) AS 勝利数")
            .AppendLine(", 	 SUM(選手成績.二塁打) AS 敗戦数")
            .AppendLine(", IIF((SUM(選手成績.三塁打) + SUM(選手成績.二塁打))=0,0,SUM(選手成績.三塁打)/(SUM(選手成績.三塁打) + SUM(選手成績.二塁打) )) AS 勝利率")
            .AppendLine(", 	 SUM(選手成績.出場試合) AS 試合数")
            .AppendLine("FROM")
            .AppendLine("	(選手成績 LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号)")
            .AppendLine("AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("WHERE")
            .AppendLine("選手成績.区分=2")
            .AppendLine("GROUP BY")
            .AppendLine("   チーム.チーム番号")
            .AppendLine(",  チーム.チーム名")
            .AppendLine(", 	選手.選手名")
            ' The threshold is compared with SUM(補殺) + SUM(刺殺/3), with Null 刺殺 counted as 0.
            ' Example: 補殺 7 and 刺殺 2 give 7.667, which is dropped at 8 and kept at 7.
            .AppendLine("HAVING (((SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺]), 	0, 	[選手成績].[刺殺])/3))>=:規定投球イニング))")

            .AppendLine("ORDER BY")
            ' Sorted across all teams: largest 補殺 total first, then the 防御率 expression, lowest
            ' first.
            .AppendLine("	SUM(選手成績.補殺) DESC")
            .AppendLine(", 	IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7)")
        End With

        Return Me.DoFill(sSQL.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Same totals, threshold and order as GetKirokuNo5_2, but the tournament name, team name and
    ''' player name come from the English-name columns.
    ''' </summary>
    Friend Function GetKirokuNo5_2_ENG(ByVal kiteiTokyuInning As Integer) As DataTable

        Dim sSQL As New System.Text.StringBuilder()
        Dim paramList As New FxParameterList()

        With paramList
            .Add("規定投球イニング", DbType.Int16, kiteiTokyuInning)
        End With


        With sSQL

            .AppendLine("SELECT DISTINCTROW")
            ' The English tournament name is still returned under the alias 大会名, and the team name
            ' under チーム名, so consumers can read the same column names as in the Japanese version.
            .AppendLine("    MAX(SELECT 大会名英語表記 FROM 大会名) AS 大会名")
            .AppendLine(",   チーム.チーム番号")
            .AppendLine(",   チーム.チーム名英語表記 AS チーム名")
            .AppendLine(",   MAX(IIF(選手成績.左=""○"",""L"",IIF(選手成績.左=""L"",""L"","" ""))) AS 投方")
            ' In Access, + with a Null operand gives Null. If FirstName or LastName is Null, 氏名 is
            ' Null, and those players group together under Null.
            .AppendLine(",   選手.FirstName + ' ' + 選手.LastName AS 氏名")
            .AppendLine(",   MAX(選手.背番号) AS 背番号")
            .AppendLine(", 	 SUM(選手成績.補殺) AS 回数　投球")
            .AppendLine(", 	 SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])) AS ｎ　投球")
            .AppendLine(", 	 SUM(選手成績.打席数) AS 打者")
            .AppendLine(", 	 SUM(選手成績.打数) AS 打数")
            .AppendLine(", 	 SUM(選手成績.安打) AS 被安打")
            .AppendLine(", 	 SUM(選手成績.得点) AS 失点")
            .AppendLine(", 	 SUM(選手成績.打点) AS 自責点")
            .AppendLine(", 	 SUM(選手成績.犠牲打バント) AS 被犠牲打バント")
            .AppendLine(", 	 SUM(選手成績.犠牲打フライ) AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(選手成績.四球) AS 与四球")
            .AppendLine(", 	 SUM(選手成績.死球) AS 与死球")
            .AppendLine(", 	 SUM(選手成績.三振) AS 奪三振")
            .AppendLine(", 	 SUM(選手成績.本塁打) AS 被本塁打")
            .AppendLine(", 	 SUM(選手成績.打撃妨) AS 打撃妨害")
            .AppendLine(", 	 SUM(選手成績.失策) AS 暴投")
            .AppendLine(", 	 SUM(選手成績.残塁) AS 不正投球")
            .AppendLine(", 	 SUM(選手成績.盗塁) AS 投球数")
            .AppendLine(",   IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7) AS 防御率")
            .AppendLine(", 	 SUM(選手成績.三塁打) AS 勝利数")
            .AppendLine(", 	 SUM(選手成績.二塁打) AS 敗戦数")
            .AppendLine(", IIF((SUM(選手成績.三塁打) + SUM(選手成績.二塁打))=0,0,SUM(選手成績.三塁打)/(SUM(選手成績.三塁打) + SUM(選手成績.二塁打) )) AS 勝利率")
            .AppendLine(", 	 SUM(選手成績.出場試合) AS 試合数")
            .AppendLine("FROM")
            .AppendLine("	(選手成績 LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号)")
            .AppendLine("AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("WHERE")
            .AppendLine("選手成績.区分=2")
            .AppendLine("GROUP BY")
            .AppendLine("   チーム.チーム番号")
            .AppendLine(",  チーム.チーム名英語表記")
            ' The GROUP BY uses the same expression as the selected 氏名, so each name built this
            ' way forms one group per team.
            .AppendLine(", 	選手.FirstName + ' ' + 選手.LastName ")
            .AppendLine("HAVING (((SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺]), 	0, 	[選手成績].[刺殺])/3))>=:規定投球イニング))")
            .AppendLine("ORDER BY")
            .AppendLine("	SUM(選手成績.補殺) DESC")
            .AppendLine(", 	IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7)")
        End With

        Return Me.DoFill(sSQL.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Returns every 選手成績 row with game date, batting order, team and player details from joined
    ''' tables. Stat columns have Null turned into 0. Rows are sorted by game, team, 区分 and 背番号, so
    ''' each game and team block stays together.
    ''' </summary>
    Friend Function FillAllJoinTeamAndPlayer() As DataTable

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            ' TOP 1 keeps the subquery to a single value. With no ORDER BY, which row supplies it
            ' is not fixed, and an empty 大会名 table gives Null.
            .AppendLine("    (SELECT TOP 1 大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   試合情報.試合番号")
            .AppendLine(",   試合情報.試合日")
            ' 1 when the row's team is the 先攻チーム番号 of the game, and 2 otherwise. That includes the
            ' case where no 試合情報 or チーム row matches, because the comparison is then Null.
            .AppendLine(",   IIF(試合情報.先攻チーム番号 = チーム.チーム番号, 1, 2) AS 先攻後攻")
            .AppendLine(",   チーム.チーム番号")
            .AppendLine(",   チーム.チーム名")
            ' 背番号, 選手名 and 通算成績番号 come from 選手, not from 選手成績, so a row with no matching player
            ' has Null in all three.
            .AppendLine(",   選手.背番号")
            .AppendLine(",   選手.選手名")
            .AppendLine(",   選手.通算成績番号")
            .AppendLine(",   選手成績.区分")
            .AppendLine(",   選手成績.左")
            .AppendLine(",   選手成績.位置１")
            .AppendLine(",   選手成績.位置２")
            .AppendLine(",   選手成績.位置３")
            .AppendLine(",   選手成績.位置END")
            .AppendLine(",   IIf(選手成績.打席数 Is Null, 0, 選手成績.打席数) AS 打席数")
            .AppendLine(",   IIf(選手成績.打数 Is Null, 0, 選手成績.打数) AS 打数")
            .AppendLine(",   IIf(選手成績.安打 Is Null, 0, 選手成績.安打) AS 安打")
            .AppendLine(",   IIf(選手成績.得点 Is Null, 0, 選手成績.得点) AS 得点")
            .AppendLine(",   IIf(選手成績.打点 Is Null, 0, 選手成績.打点) AS 打点")
            .AppendLine(",   IIf(選手成績.犠牲打バント Is Null, 0, 選手成績.犠牲打バント) AS 犠牲打バント")
            .AppendLine(",   IIf(選手成績.犠牲打フライ Is Null, 0, 選手成績.犠牲打フライ) AS 犠牲打フライ")
            .AppendLine(",   IIf(選手成績.四球 Is Null, 0, 選手成績.四球) AS 四球")
            .AppendLine(",   IIf(選手成績.死球 Is Null, 0, 選手成績.死球) AS 死球")
            .AppendLine(",   IIf(選手成績.三振 Is Null, 0, 選手成績.三振) AS 三振")
            .AppendLine(",   IIf(選手成績.盗塁 Is Null, 0, 選手成績.盗塁) AS 盗塁")
            .AppendLine(",   IIf(選手成績.残塁 Is Null, 0, 選手成績.残塁) AS 残塁")
            .AppendLine(",   IIf(選手成績.打撃妨 Is Null, 0, 選手成績.打撃妨) AS 打撃妨")
            .AppendLine(",   IIf(選手成績.本塁打 Is Null, 0, 選手成績.本塁打) AS 本塁打")
            .AppendLine(",   IIf(選手成績.三塁打 Is Null, 0, 選手成績.三塁打) AS 三塁打")
            .AppendLine(",   IIf(選手成績.二塁打 Is Null, 0, 選手成績.二塁打) AS 二塁打")
            .AppendLine(",   IIf(選手成績.補殺 Is Null, 0, 選手成績.補殺) AS 補殺")
            .AppendLine(",   IIf(選手成績.刺殺 Is Null, 0, 選手成績.刺殺) AS 刺殺")
            .AppendLine(",   IIf(選手成績.失策 Is Null, 0, 選手成績.失策) AS 失策")
            .AppendLine("FROM")
            .AppendLine("    ((選手成績")
            ' This join matches on 試合番号 alone, unlike FillByTotalRecordOutputFlg. If 試合情報 holds
            ' several rows with one number, each 選手成績 row of that game appears once per such row.
            .AppendLine("LEFT JOIN 試合情報 AS 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")    '★★★2018/08/15 ADD
            .AppendLine("LEFT JOIN チーム   AS チーム   ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN 選手     AS 選手     ON 選手成績.チーム番号 = 選手.チーム番号 AND 選手成績.背番号 = 選手.背番号")
            .AppendLine("ORDER BY")
            .AppendLine("    選手成績.試合番号")
            .AppendLine(",   選手成績.チーム番号")
            .AppendLine(",   選手成績.区分")
            .AppendLine(",   選手成績.背番号")
        End With

        Return Me.DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' Lists the distinct game, team, 区分, team-name and 背番号 combinations for rows where any of 区分,
    ''' チーム番号 or 背番号 is blank or Null, sorted by game.
    ''' </summary>
    Friend Function get_requiredItem_PlayerResult() As DataTable

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCT")
            .AppendLine(" 選手成績.試合番号 ")
            .AppendLine(",選手成績.チーム番号")
            .AppendLine(",選手成績.区分")
            .AppendLine(",チーム.チーム名")
            .AppendLine(",選手成績.背番号")
            .AppendLine(" FROM ")
            .AppendLine(" (選手成績 ")
            .AppendLine(" LEFT JOIN チーム ON (選手成績.チーム番号 = チーム.チーム番号))")
            .AppendLine(" WHERE ")
            .AppendLine(" ( ")
            ' LEN(TRIM()) = 0 catches empty or all-space values. ISNULL is needed as well, because
            ' LEN of Null is Null and the comparison would never be true.
            .AppendLine(" LEN(TRIM(選手成績.区分)) = 0 ")
            .AppendLine(" OR ")
            .AppendLine(" ISNULL(TRIM(選手成績.区分)) ")
            .AppendLine(" ) ")
            .AppendLine(" OR ")
            .AppendLine(" ( ")
            .AppendLine(" LEN(TRIM(選手成績.チーム番号)) = 0 ")
            .AppendLine(" OR ")
            .AppendLine(" ISNULL(TRIM(選手成績.チーム番号)) ")
            .AppendLine(" ) ")
            .AppendLine(" OR ")
            .AppendLine(" ( ")
            .AppendLine(" LEN(TRIM(選手成績.背番号)) = 0 ")
            .AppendLine(" OR ")
            .AppendLine(" ISNULL(TRIM(選手成績.背番号)) ")
            .AppendLine(" ) ")
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
        End With

        Return Me.DoFill(sql.ToString())

    End Function

    ''' <summary>
    ''' Returns the non-empty positions one player held in a game, in column order 位置１, 位置２, 位置３,
    ''' 位置END. When GameNo is 0, the player's highest 試合番号 is used instead.
    ''' </summary>
    Friend Function get_position(ByVal TeamNo As Integer, ByVal backNo As String, Optional ByVal GameNo As Integer = 0) As DataTable

        Dim paramList As New FxParameterList

        With paramList
            .Add("チーム番号", DbType.Int16, TeamNo)
            .Add("背番号", DbType.String, backNo)
            ' The 試合番号 parameter is added only when its placeholder will be written out, under the
            ' same GameNo <> 0 test used below.
            If GameNo <> 0 Then
                .Add("試合番号", DbType.Int16, GameNo)
            End If
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine(" SELECT ")
            ' DISTINCTROW applies to the derived table, so equal rows from the union can collapse.
            .AppendLine(" DISTINCTROW ")
            .AppendLine(" チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置 ")
            .AppendLine(" FROM ")
            ' The four position columns are stacked into one 位置 column. 順序 records which column
            ' each value came from, numbered 1 to 4.
            .AppendLine(" ( ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置１ AS 位置 ")
            .AppendLine(",1 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置２ AS 位置 ")
            .AppendLine(",2 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置３ AS 位置 ")
            .AppendLine(",3 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置END AS 位置 ")
            .AppendLine(",4 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" ) ")
            .AppendLine(" WHERE ")
            ' Drops empty strings and also Null, since LEN(Null) <> 0 is not true. This hides the
            ' '' values the table-based Insert writes for 区分 other than 1.
            .AppendLine(" LEN(位置) <> 0 ")
            .AppendLine(" AND ")
            .AppendLine(" チーム番号 = :チーム番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 背番号 = :背番号 ")
            ' The subquery picks the highest 試合番号 for this team and 背番号, for example 5 when the
            ' player has rows for games 2 and 5. CINT converts that maximum to an integer for the
            ' comparison.
            If GameNo = 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = ")
                .AppendLine(" ( SELECT CINT(MAX(試合番号)) FROM 選手成績 WHERE チーム番号 = :チーム番号 AND 背番号 = :背番号)")
            End If
            If GameNo <> 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = :試合番号 ")
            End If

            ' Sorting by 順序 last returns the positions in column order within a game.
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",順序 ")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function


    ''' <summary>
    ''' Reads 盗塁 as 投球数 and 補殺 as イニング from a team's 区分 2 rows in one game. These are the same
    ''' aliases the GetKirokuNo5 family uses.
    ''' </summary>
    Friend Function get_MiniPitchCount(ByVal GameNO As Integer, ByVal TeamNO As Integer) As DataTable

        Dim paramList As New FxParameterList

        With paramList
            .Add("試合番号", DbType.Int16, GameNO)
            .Add("チーム番号", DbType.Int16, TeamNO)
        End With


        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine(" SELECT ")
            .AppendLine(" 盗塁 AS 投球数 ")
            .AppendLine(",補殺 AS イニング ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 試合番号 = :試合番号 ")
            .AppendLine(" AND ")
            .AppendLine(" チーム番号 = :チーム番号 ")
            .AppendLine(" AND ")
            ' Rows whose 盗塁 is 0 or Null are excluded, so only rows with a positive count come
            ' back.
            .AppendLine(" 盗塁 > 0 ")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = 2 ")
        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function

    ''' <summary>
    ''' Returns the 左 value for one player and 区分. It is named 打方 when kbn is 1 and 投方 for any other
    ''' kbn, so callers must read the column that matches kbn.
    ''' </summary>
    Friend Function get_Uchikata_Nagekata(ByVal TeamNo As Integer, ByVal backNo As String, ByVal kbn As Integer, Optional ByVal GameNo As Integer = 0) As DataTable

        Dim paramList As New FxParameterList

        With paramList
            .Add("チーム番号", DbType.Int16, TeamNo)
            .Add("背番号", DbType.String, backNo)
            .Add("区分", DbType.Int16, kbn)
            If GameNo <> 0 Then
                .Add("試合番号", DbType.Int16, GameNo)
            End If
        End With

        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine(" SELECT ")
            If kbn = 1 Then
                .AppendLine(" 左 AS 打方 ")
            Else
                .AppendLine(" 左 AS 投方 ")
            End If
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" WHERE ")
            .AppendLine(" チーム番号 = :チーム番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 背番号 = :背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = :区分 ")

            ' The latest-game subquery does not filter on 区分. If the player's highest game has no
            ' row for the requested kbn, the result is empty.
            If GameNo = 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = ")
                .AppendLine(" ( SELECT CINT(MAX(試合番号)) FROM 選手成績 WHERE チーム番号 = :チーム番号 AND 背番号 = :背番号)")
            End If
            If GameNo <> 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = :試合番号 ")
            End If

        End With

        Return Me.DoFill(sql.ToString(), paramList)

    End Function

End Class
