' Builds Access (Jet) SQL queries that find the single most extreme one-game figure for one
' statistic. Each query reads 選手成績 joined to 試合情報, and twice to チーム: once for the 先攻 team and
' once, as チーム_1, for the 後攻 team. Each method fills a StringBuilder with its SQL and passes the
' text to the inherited DoFill, returning that DataTable; the methods share no state and can be
' called in any order. The 1Team methods group by game and by team and tag rows with 区分 3, while
' the 2Team methods group by game alone, summing both teams, and tag rows with 区分 4. Ties on the
' record go to the earlier 試合日, then the earlier 終了時間.
Partial Public Class Dao_NewRecord
    Inherits NC.Fx.Data.FxDao

    ''' <summary>
    ''' Finds the team-game with the highest summed 三振, counting only 選手成績 rows whose 区分 is 2. There
    ''' is no HAVING clause, so if every team-game sums to 0, a row with 記録 0 is still returned.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Datsusanshin() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            ' Jet's TOP 1 returns every row that ties on all the ORDER BY columns, so two rows can
            ' come back only if their total, 試合日 and 終了時間 are all equal.
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.三振)) AS 記録,   ")
            ' When the row's team is the 先攻 team, チーム名１ takes the 先攻 name from チーム; otherwise it
            ' takes the 後攻 name from チーム_1. The next column does the reverse, so チーム名１ is the
            ' row's own team and チーム名２ is its opponent. Example: a 後攻 team's rows give チーム名１ from
            ' チーム_1 and チーム名２ from チーム.
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多奪三振' AS 項目,   ")
            .AppendLine(" Cint(325) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            ' Jet requires every non-aggregated SELECT expression to appear in GROUP BY, so both
            ' IIf expressions are repeated here verbatim; changing one without the other makes the
            ' query fail.
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 325,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            ' 試合日 and 終了時間 are grouped only so that the ORDER BY below can use them as
            ' tie-breakers in this aggregate query.
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            ' Grouping on the team number keeps the two sides of one game in separate groups,
            ' which makes the sum a per-team figure.
            .AppendLine(" 選手成績.チーム番号")
            ' A descending sum puts the largest total first, and an ascending date and end time
            ' pick the earliest game among equal totals.
            .AppendLine(" ORDER BY Sum(選手成績.三振) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function


    ''' <summary>
    ''' Same per-team shape as the strikeout query, but it sums 本塁打 over 区分 2 rows and uses 項目ＩＤ
    ''' 326.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Hihonruida() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.本塁打)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多被本塁打' AS 項目,   ")
            .AppendLine(" Cint(326) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 326,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            ' Team-games whose 本塁打 sum is 0 are dropped, so when no home runs are recorded at all
            ' the DataTable comes back empty rather than holding a 0 record.
            .AppendLine(" HAVING (((Sum(選手成績.本塁打))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.本塁打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the lowest per-team fielding rate in one game, using 区分 1 rows and sorting ascending.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saitei_Syubiritsu() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine(" TOP 1 ")
            ' Rate = (補殺 + 刺殺) / (補殺 + 刺殺 + 失策), forced to 0 when all three sums are 0 so the
            ' division never sees a zero denominator. Example: 補殺 8, 刺殺 24, 失策 3 gives 32 / 35 ≈
            ' 0.914.
            .AppendLine(" Cdbl(IIf(Sum([選手成績].[補殺])=0 And Sum([選手成績].[刺殺])=0 And Sum([選手成績].[失策])=0,0,(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺]))/(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺])+Sum([選手成績].[失策])))) AS 記録率,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最低守備率' AS 項目,   ")
            .AppendLine(" Cint(328) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine(" FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 328,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY ")
            ' The ORDER BY repeats the whole rate expression in ascending order, so the lowest
            ' rate comes first. A team-game whose three sums are all 0 scores 0 here and sorts
            ' ahead of any computed rate.
            .AppendLine(" IIf(Sum([選手成績].[補殺])=0 And Sum([選手成績].[刺殺])=0 And Sum([選手成績].[失策])=0,0,(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺]))/(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺])+Sum([選手成績].[失策]))),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the lowest per-team batting rate in one game, summing 安打 and 打数 over 区分 1 rows.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saitei_Dagekiritsu() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("  TOP 1 ")
            ' The rate is the ratio of the summed 安打 and 打数, not an average of each player's rate.
            ' Example: 5 hits in 30 at bats gives 5 / 30 ≈ 0.167.
            .AppendLine(" Cdbl(Sum([選手成績].[安打])/Sum([選手成績].[打数])) AS 記録率,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最低打撃率' AS 項目,   ")
            .AppendLine(" Cint(330) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine(" FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 330,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            ' HAVING drops team-games with no 打数, whose rate is undefined.
            .AppendLine(" HAVING (((Sum(選手成績.打数))>0))")
            ' The ascending ratio puts the worst rate first, and the HAVING clause above
            ' guarantees the divisor is positive for every row that reaches this sort.
            .AppendLine(" ORDER BY Sum([選手成績].[安打])/Sum([選手成績].[打数]),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most 打席数 summed across both teams. Example: 38 for one side and 41
    ''' for the other gives 記録 79.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Dasekisu() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.打席数)) AS 記録,   ")
            ' These names are fixed by the join, not by the row's team: チーム名１ is always the 先攻
            ' team and チーム名２ the 後攻 team, since the rows are no longer split by team.
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            ' Both teams' game totals are returned alongside the record. Because they are plain
            ' columns, they must also appear in GROUP BY.
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多打席数' AS 項目,   ")
            .AppendLine(" Cint(401) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            ' There is no チーム番号 in this GROUP BY, so both teams' 選手成績 rows for one game fall into
            ' a single group and are summed together.
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 401,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' With no HAVING clause, a game is returned even when its total is 0.
            .AppendLine(" ORDER BY Sum(選手成績.打席数) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Same whole-game shape as the 打席数 query, summing 打数 instead, with 項目ＩＤ 402 and no HAVING
    ''' filter.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Dasuu() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.打数)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多打数' AS 項目,   ")
            .AppendLine(" Cint(402) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 402,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.打数) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 残塁 over 区分 1 rows, tagged with 項目ＩＤ 410.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Zanrui() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.残塁)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多残塁数' AS 項目,   ")
            .AppendLine(" Cint(410) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine(" FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 410,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' Games whose combined 残塁 is 0 are excluded, so an empty DataTable means no game has
            ' any 残塁.
            .AppendLine(" HAVING (((Sum(選手成績.残塁))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.残塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 二塁打, using the same grouping and tie-breaking as the
    ''' other whole-game queries.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Niruida() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.二塁打)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多二塁打' AS 項目,   ")
            .AppendLine(" Cint(411) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 411,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' A zero total is filtered out here, so callers must handle an empty result.
            .AppendLine(" HAVING (((Sum(選手成績.二塁打))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.二塁打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 三塁打, tagged with 項目ＩＤ 412. It returns nothing when
    ''' every game's total is 0.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Sanruida() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.三塁打)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多三塁打' AS 項目,   ")
            .AppendLine(" Cint(412) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 412,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" HAVING (((Sum(選手成績.三塁打))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.三塁打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 本塁打 across both teams. It reads 区分 1 rows, unlike the
    ''' per-team 本塁打 query, which reads 区分 2.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Honnruida() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.本塁打)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多本塁打' AS 項目,   ")
            .AppendLine(" Cint(413) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 413,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" HAVING (((Sum(選手成績.本塁打))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.本塁打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 補殺 over 区分 1 rows. The HAVING clause drops games with
    ''' no 補殺.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Hosatsu() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.補殺)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多補殺数' AS 項目,   ")
            .AppendLine(" Cint(414) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 414,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" HAVING (((Sum(選手成績.補殺))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.補殺) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 刺殺, tagged with 項目ＩＤ 415. Ties go to the earliest 試合日
    ''' and 終了時間.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Shisatsu() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.刺殺)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多刺殺数' AS 項目,   ")
            .AppendLine(" Cint(415) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine(" FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 415,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" HAVING (((Sum(選手成績.刺殺))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.刺殺) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' Finds the game with the most combined 失策 over 区分 1 rows. Games with no 失策 are excluded, so
    ''' the result may be empty.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Shissaku() As DataTable

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.失策)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多失策数' AS 項目,   ")
            .AppendLine(" Cint(416) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 416,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" HAVING (((Sum(選手成績.失策))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.失策) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

End Class
