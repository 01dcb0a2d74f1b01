' Builds and runs leaderboard queries for home runs, triples and doubles over the per-player
' result table 選手成績. Each method assembles a Jet/Access SQL string (IIf, CStr, FORMAT, &
' concatenation, parenthesised joins) in a StringBuilder and hands it to the inherited DoFill. The
' methods share no state and can be called in any order. Each query counts only 選手成績 rows whose 区分
' is 1 and whose game has a 試合時間 that is present and not 00:00. The ranking queries take the
' highest total from a TOP 1 subquery and return every row equal to it, so ties come back as
' several rows.
Imports NC.Fx.Data

Partial Public Class Dao_NewRecord
    Inherits FxDao

#Region " 記録－今回の記録－最多本塁打(個人・1試合) "
    ''' <summary>
    ''' 記録－今回の記録－最多本塁打(個人・1試合) 
    ''' </summary>
    Friend Function Record_This_Time_Saita_Honnruida() As DataTable
        ' Returns every player-game whose home-run total equals the highest per-player, per-game
        ' total. The columns are 記録, 項目, 項目ＩＤ, チーム名１ (player plus team), チーム名２ (opponent), 試合番号
        ' and 区分. The table is empty when no qualifying player has a home run.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   試合番号")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            ' The derived table holds one row per player per game. Its total is turned into text
            ' by CStr, so 記録 is a string when the outer WHERE tests it against the numeric sums
            ' from the subquery.
            .AppendLine("    (SELECT")
            .AppendLine("         Cstr(Sum(選手成績.本塁打))                   AS 記録")
            ' Because 選手 and チーム are joined with LEFT JOIN, a stat row without a matching master
            ' row is kept rather than dropped; Access's & treats a Null part as empty text.
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            ' Chooses the opponent: if the player's team batted first it looks up the 後攻 team,
            ' otherwise the 先攻 team. Example: 先攻 4, 後攻 9, a player on team 9 gets team 4's name.
            ' Any team number other than 先攻チーム番号 is treated as the second-batting side.
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多本塁打(個人・1試合)'                    AS 項目")
            .AppendLine("     ,   308                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   3                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            ' These conditions test 試合情報 columns in WHERE, so a 選手成績 row with no matching game has
            ' a Null 試合時間 and is discarded despite the LEFT JOIN.
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            ' Formatting to hh:mm also drops games whose time is exactly 00:00, so only games with
            ' a recorded non-zero time count.
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   選手.選手名")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            ' The opponent expression is grouped because the correlated subquery for チーム名２ depends
            ' on it. Date and end time are grouped so they can be used in ORDER BY.
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            ' Orders the candidate rows by game date and then by end time.
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' The subquery ranks per-player, per-game totals in descending order and keeps the
            ' first. Every row tied for first has the same total, so the extra date and time keys
            ' do not change the value returned. Example: A hits 2 in game 5, B hits 2 in game 7
            ' and C hits 1. The subquery yields 2, and the outer query returns the rows for A and
            ' for B.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.本塁打)")
            ' Only this subquery needs the 選手 join, because it groups by player name instead of by
            ' team name.
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            ' Keeping zero totals out means that, when no one has hit a home run, the subquery is
            ' empty, the IN list matches nothing and the method returns no rows.
            .AppendLine("             HAVING")
            .AppendLine("                 SUM(選手成績.本塁打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.本塁打) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            ' A second guard at the outer level: a 記録 equal to 0 is excluded from the result.
            .AppendLine(" AND 記録 <> 0")
        End With

        ' The SQL is built only from fixed literals, so DoFill receives the finished text and no
        ' parameters.
        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－今回の記録－最多本塁打(チーム・1試合) "
    ''' <summary>
    ''' 記録－今回の記録－最多本塁打(チーム・1試合) 
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Honnruida() As DataTable
        ' Returns every team-game whose combined home runs, summed over all of that side's
        ' players, equal the highest team total in any single game. The team appears in チーム名１ and
        ' the opponent in チーム名２. Ties give several rows, and a table with no home runs gives an
        ' empty result.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   試合番号")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            .AppendLine("         Cstr(Sum(選手成績.本塁打))                            AS 記録")
            ' チーム is joined on the first-batting team and チーム_1 on the second-batting team. The
            ' two IIf calls swap them so チーム名１ is always the scoring team and チーム名２ its opponent.
            ' Example: 先攻 4 named X, 後攻 9 named Y, rows for team 9 → チーム名１ Y, チーム名２ X.
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多本塁打(チーム・1試合)'                           AS 項目")
            .AppendLine("     ,   309                                                   AS 項目ＩＤ")
            .AppendLine("     ,   3                                                     AS 区分")
            .AppendLine("     ,   選手成績.試合番号                                     AS 試合番号")
            ' Player rows are not joined to 選手 here, because the total is per side, not per
            ' player.
            .AppendLine("     FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("     LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            ' Grouping on 選手成績.チーム番号 together with the game splits each game into one row per
            ' side, so both teams of a game can appear.
            .AppendLine("     ,   選手成績.チーム番号")
            ' Candidates are sorted by total descending and then by earlier date and end time. The
            ' subquery below sorts its dates descending, but only its total value is used.
            .AppendLine("     ORDER BY")
            .AppendLine("         Sum(選手成績.本塁打) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            ' Same TOP 1 technique as the individual query: the maximum per-team, per-game total,
            ' with ties all matched by IN.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.本塁打)")
            .AppendLine("             FROM ((選手成績")
            .AppendLine("             LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("             LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("             LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("             ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   試合情報.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             ,   選手成績.チーム番号")
            ' Excluding zero totals leaves the subquery empty when no team hit a home run, which
            ' yields an empty table.
            .AppendLine("             HAVING")
            .AppendLine("                 Sum(選手成績.本塁打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.本塁打) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With

        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－大会記録－本塁打・大会 "
    ''' <summary>
    ''' 記録－大会記録－本塁打・大会 
    ''' </summary>
    Friend Function Record_Taikai_Saita_Honnruida() As DataTable
        ' Returns at most one row: the total home runs over all qualifying 選手成績 rows, as text. The
        ' row has no team, player or game columns.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            ' The conversion to text is done in the outer query, on the single aggregated value
            ' that passed the Null test.
            .AppendLine("    Cstr(記録A) AS 記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' With no GROUP BY, the Sum collapses every filtered row into one row. If no row
            ' passes the filters, Sum gives Null and the outer WHERE returns an empty table. If
            ' rows exist but total zero, the result is the text 0.
            .AppendLine("         Sum(選手成績.本塁打)       AS 記録A")
            .AppendLine("     ,   '最多本塁打(本塁打・大会)' AS 項目")
            .AppendLine("     ,   311                        AS 項目ＩＤ")
            .AppendLine("     ,   3                          AS 区分")
            .AppendLine("     FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' Distinguishes "no qualifying games" (no rows) from a real total.
            .AppendLine("  記録A IS NOT NULL")
        End With

        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－大会記録－チーム・大会 "
    ''' <summary>
    ''' 記録－大会記録－チーム・大会 
    ''' </summary>
    Friend Function Record_Taikai_1Team_Saita_Honnruida() As DataTable
        ' Returns each team whose home runs over all qualifying games equal the highest team total
        ' for the tournament. The columns are 記録, チーム名１, 項目, 項目ＩＤ and 区分, without an opponent or
        ' game number.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    Cstr(Sum(選手成績.本塁打)) AS 記録")
            ' The IIf gives the team's own name whichever side it batted on. As a result, a team
            ' that played both first and second still forms a single group together with its
            ' チーム番号.
            .AppendLine(",   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine(",   '最多本塁打(チーム・大会)'   AS 項目")
            .AppendLine(",   312                        AS 項目ＩＤ")
            .AppendLine(",   3                          AS 区分")
            .AppendLine("FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("WHERE 選手成績.区分 = 1")
            .AppendLine("AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("GROUP BY")
            .AppendLine("    IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine(",   選手成績.チーム番号")
            .AppendLine("HAVING")
            ' Both sides are converted with CStr, so the match is equality of the totals as text.
            ' The TOP 1 subquery supplies the largest team total, and every team tied at that
            ' value passes the HAVING test.
            .AppendLine("    Cstr(Sum(選手成績.本塁打)) IN (SELECT TOP 1")
            .AppendLine("                                       Cstr(Sum(選手成績.本塁打))")
            .AppendLine("                                   FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("                                   LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("                                   LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("                                   WHERE 選手成績.区分 = 1")
            .AppendLine("                                   AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("                                   AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            ' Rows with zero home runs are removed before summing. If no team hit any, the
            ' subquery returns nothing and the method returns no rows.
            .AppendLine("                                   AND   Cstr(選手成績.本塁打) <> 0 ")
            .AppendLine("                                   GROUP BY")
            ' The subquery groups only by team number; the outer query's extra name grouping does
            ' not split teams, as explained above.
            .AppendLine("                                       選手成績.チーム番号")
            .AppendLine("                                   ORDER BY")
            .AppendLine("                                       Sum(選手成績.本塁打) DESC")
            .AppendLine("                                   )")
        End With

        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－大会記録－選手・大会 "
    ''' <summary>
    ''' 記録－大会記録－選手・大会 
    ''' </summary>
    Friend Function Record_Taikai_Player_Saita_Honnruida() As DataTable
        ' Returns every player, identified by team number and 背番号, whose home runs over all
        ' qualifying games equal the highest individual tournament total. The player's name and
        ' team are in チーム名１, and ties give several rows.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    Cstr(Sum(選手成績.本塁打)) AS 記録")
            ' The name comes from a correlated lookup in 選手 keyed by the grouped team number and
            ' 背番号. It is followed by the team name, which the IIf takes from whichever side the
            ' player's team batted on.
            .AppendLine(",   (SELECT 選手名 FROM 選手 WHERE チーム番号 = 選手成績.チーム番号 AND 背番号 = 選手成績.背番号) & '（' & IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) & '）' AS チーム名１")
            .AppendLine(",   '最多本塁打(個人・大会)'   AS 項目")
            .AppendLine(",   313                        AS 項目ＩＤ")
            .AppendLine(",   3                          AS 区分")
            .AppendLine("FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("WHERE 選手成績.区分 = 1")
            .AppendLine("AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("GROUP BY")
            .AppendLine("    IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine(",   選手成績.チーム番号")
            ' Grouping on team number and 背番号 rather than on the name keeps players with the same
            ' number on different teams apart.
            .AppendLine(",   選手成績.背番号")
            .AppendLine("HAVING")
            ' String comparison of the totals, as in the team tournament query. The TOP 1 subquery
            ' ranks per-player totals, so any player tied for the maximum matches.
            .AppendLine("    Cstr(Sum(選手成績.本塁打)) IN (SELECT TOP 1")
            .AppendLine("                                       Cstr(Sum(選手成績.本塁打))")
            .AppendLine("                                   FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("                                   LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("                                   LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("                                   WHERE 選手成績.区分 = 1")
            .AppendLine("                                   AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("                                   AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            ' Zero-home-run rows are excluded before summing. With no home runs at all, the
            ' subquery and the result are both empty.
            .AppendLine("                                   AND   Cstr(選手成績.本塁打) <> 0 ")
            .AppendLine("                                   GROUP BY")
            .AppendLine("                                       選手成績.チーム番号")
            .AppendLine("                                   ,   選手成績.背番号")
            .AppendLine("                                   ORDER BY")
            .AppendLine("                                       Sum(選手成績.本塁打) DESC")
            .AppendLine("                                   )")
        End With

        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－今回の記録－最多三塁打(個人・1試合) "
    ''' <summary>
    ''' 記録－今回の記録－最多三塁打(個人・1試合) 
    ''' </summary>
    Friend Function Record_This_Time_Saita_Sanruida() As DataTable
        ' Returns every player-game tied for the highest per-player, per-game triples total. It
        ' has the same columns and join and filter logic as the individual home-run query, and is
        ' tagged with 項目ＩＤ 315.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   試合番号")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' 記録 is the text form of the triples total for one player in one game.
            .AppendLine("         Cstr(Sum(選手成績.三塁打))                   AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多三塁打(個人・1試合)'                    AS 項目")
            .AppendLine("     ,   315                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   3                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   選手.選手名")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' The subquery's maximum triples total decides which player-games are returned.
            ' Example: totals 1, 1 and 0 → max 1, so the two players with 1 are returned.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.三塁打)")
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            ' With no triples recorded, the HAVING test empties the subquery and the method
            ' returns no rows.
            .AppendLine("                 SUM(選手成績.三塁打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.三塁打) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With

        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－今回の記録－最多三塁打(チーム・1試合) "
    ''' <summary>
    ''' 記録－今回の記録－最多三塁打(チーム・1試合) 
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Sanruida() As DataTable
        ' Returns every team-game whose combined triples equal the highest single-game team total,
        ' built like the team home-run query and tagged 316.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   試合番号")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' Sums the 三塁打 of every player on one side in one game, because the grouping is by
            ' game plus 選手成績.チーム番号.
            .AppendLine("         Cstr(Sum(選手成績.三塁打))                            AS 記録")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多三塁打(チーム・1試合)'                           AS 項目")
            .AppendLine("     ,   316                                                   AS 項目ＩＤ")
            .AppendLine("     ,   3                                                     AS 区分")
            .AppendLine("     ,   選手成績.試合番号                                     AS 試合番号")
            .AppendLine("     FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("     LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            .AppendLine("     ,   選手成績.チーム番号")
            .AppendLine("     ORDER BY")
            .AppendLine("         Sum(選手成績.三塁打) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            ' The largest team-game triples total, zero excluded. A tie between two sides returns
            ' both.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.三塁打)")
            .AppendLine("             FROM ((選手成績")
            .AppendLine("             LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("             LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("             LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("             ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   試合情報.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             ,   選手成績.チーム番号")
            .AppendLine("             HAVING")
            .AppendLine("                 Sum(選手成績.三塁打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.三塁打) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With

        Return DoFill(sb.ToString)
    End Function
#End Region

#Region " 記録－今回の記録－最多二塁打(個人・1試合) "
    ''' <summary>
    ''' 記録－今回の記録－最多二塁打(個人・1試合) 
    ''' </summary>
    Friend Function Record_This_Time_Saita_Niruida() As DataTable
        ' Returns every player-game tied for the highest per-player, per-game doubles total, built
        ' like the individual home-run query and tagged 318.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   試合番号")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' The per-game doubles total for one player, converted to text before the outer
            ' comparison.
            .AppendLine("         Cstr(Sum(選手成績.二塁打))                   AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多二塁打(個人・1試合)'                    AS 項目")
            .AppendLine("     ,   318                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   3                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   選手.選手名")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' The subquery yields the top per-player, per-game doubles total. Its date and
            ' end-time sort keys do not change that value.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.二塁打)")
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            .AppendLine("                 SUM(選手成績.二塁打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.二塁打) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            ' Together with the HAVING test, this ensures a 0 total is never reported as a record.
            .AppendLine(" AND 記録 <> 0")
        End With

        ' The result has the same column set as the other per-game methods, so callers can read
        ' 記録, 項目, チーム名１, チーム名２ and 試合番号 the same way.
        Return DoFill(sb.ToString)
    End Function
#End Region

End Class
