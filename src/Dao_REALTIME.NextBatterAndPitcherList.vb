' Two read-only queries over the real-time game tables, each binding game and team numbers as
' Int16 named parameters and returning the table that DoFill fills from the SQL text.
' GetNextBatter finds the result rows at the latest batting-order slot of the latest inning that
' has results for a team, and attaches that batter's order from リアルタイム打者. GetPitcherListData lists
' one team's pitchers in appearance order. Each pitcher row gets per-pitcher totals counted from
' the result rows of the team given by TEAM_NO. The two methods share no state and can be called
' in any order.
Option Strict On
Imports NC.Fx.Data

Partial Public Class Dao_REALTIME
    Inherits FxDao

    ''' <summary>
    ''' 【Entity】リアルタイム結果
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetNextBatter(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable
        ' Each named parameter is bound once but referenced several times in the SQL below, so a
        ' value that does not fit Int16 cannot be used for either number.
        Dim param As New FxParameterList
        With param
            .Add("試合番号", DbType.Int16, GAME_NO)
            .Add("チーム番号", DbType.Int16, TEAM_NO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT ")
            .AppendLine("     B.* ")
            ' 打者打順 is Null when no リアルタイム打者 row matches on game, team and 背番号, because the join is
            ' outer.
            .AppendLine("    ,C.打順 AS 打者打順 ")
            .AppendLine("FROM ")
            .AppendLine("    ( ")
            .AppendLine("    リアルタイム結果 B ")
            .AppendLine("LEFT OUTER JOIN ")
            .AppendLine("    リアルタイム打者 C ")
            .AppendLine("ON ")
            .AppendLine("        C.試合番号      = B.試合番号 ")
            .AppendLine("    AND C.チーム番号    = B.チーム番号 ")
            .AppendLine("    AND C.背番号        = B.背番号 ")
            .AppendLine("    )  ")
            ' AA yields at most one row because it groups by the fixed game and team, and it
            ' yields none when the team has no result rows.
            .AppendLine("LEFT OUTER JOIN ")
            .AppendLine("    ( ")
            .AppendLine("    SELECT ")
            ' Both maxima are taken only over rows in the highest イニング, so the pair always
            ' matches a recorded row.
            .AppendLine("         MAX(A.イニング) AS イニング ")
            .AppendLine("        ,MAX(A.打順)   AS 打順 ")
            .AppendLine("    FROM ")
            .AppendLine("        リアルタイム結果 A ")
            .AppendLine("    WHERE ")
            .AppendLine("            A.試合番号   = :試合番号 ")
            .AppendLine("        AND A.チーム番号 = :チーム番号 ")
            ' For example, if innings 1 to 3 are recorded and inning 3 holds 打順 4, 5 and 6, AA is
            ' (3, 6), even if inning 2 reached 打順 9.
            .AppendLine("        AND A.イニング = (SELECT MAX(X.イニング) FROM リアルタイム結果 X WHERE X.試合番号 = :試合番号 AND X.チーム番号 = :チーム番号) ")
            .AppendLine("    GROUP BY ")
            .AppendLine("        A.試合番号,A.チーム番号 ")
            .AppendLine("    ) AA ")
            .AppendLine("ON ")
            .AppendLine("           B.イニング   = AA.イニング ")
            .AppendLine("    AND B.打順       = AA.打順 ")
            ' Repeating the AA conditions here makes the outer join act as an inner join. The game
            ' and team filters stop rows from other games that share the same inning and 打順 from
            ' slipping in.
            .AppendLine("WHERE ")
            .AppendLine("           B.試合番号   = :試合番号 ")
            .AppendLine("    AND B.チーム番号    = :チーム番号 ")
            .AppendLine("    AND B.イニング      = AA.イニング ")
            .AppendLine("    AND B.打順          = AA.打順 ")
        End With

        ' More than one row comes back if several result rows share that inning and 打順, or if 背番号
        ' matches several batter rows. An empty table comes back when nothing is recorded.
        Return DoFill(sql.ToString(), param)

    End Function

    ''' <summary>
    ''' 投手データ（入力画面用
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <param name="MYTEAM_NO">自チーム番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetPitcherListData(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer, ByVal MYTEAM_NO As Integer) As DataTable
        ' TEAM_NO selects the result rows that are counted, while MYTEAM_NO selects whose pitchers
        ' are listed. The two may differ.
        Dim param As New FxParameterList
        With param
            .Add("試合番号", DbType.Int16, GAME_NO)
            .Add("チーム番号", DbType.Int16, TEAM_NO)
            .Add("自チーム番号", DbType.Int16, MYTEAM_NO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT  ")
            .AppendLine("      CINT(A.試合番号) AS 試合番号 ")
            .AppendLine("     ,CINT(A.チーム番号) AS チーム番号 ")
            .AppendLine("     ,A.登板順  ")
            .AppendLine("     ,A.背番号  ")
            .AppendLine("     ,A.選手名  ")
            .AppendLine("     ,A.投球回数")
            ' Shows the partial inning as a fraction: 投球N = 2 gives '2/3', and 0 gives '-'.
            .AppendLine("     ,Switch(A.投球N <> 0, A.投球N & '/3' ,A.投球N =  0 , '-') AS 投球n  ")
            ' Converts the innings to total outs. For example, 5 full innings with 投球N = 2 give 5
            ' * 3 + 2 = 17.
            .AppendLine("     ,CINT(A.投球回数 * 3 + A.投球N) AS 投球回  ")
            ' A pitcher with no matching rows in a subquery gets Null from the outer join, so each
            ' count is turned into 0 here.
            .AppendLine("     ,CINT(IIF(B1.打者数 IS NULL,0,B1.打者数)) AS 打者数 ")
            .AppendLine("     ,CINT(IIF(B2.安打数 IS NULL,0,B2.安打数)) AS 安打数 ")
            .AppendLine("     ,CINT(IIF(B3.本塁打 IS NULL,0,B3.本塁打)) AS 本塁打 ")
            ' Both parts are turned from Null into 0 before adding, because Null plus a number is
            ' Null. For example, 4 listed strikeouts plus 1 '暴振逃' row give 三振 = 5.
            .AppendLine("     ,CINT(CINT(IIF(B4.三振 IS NULL,0,B4.三振)) + CINT(IIF(B10.振三振 IS NULL,0,B10.振三振))) AS 三振 ")
            .AppendLine("     ,CINT(IIF(B5.四球 IS NULL,0,B5.四球)) AS 四球 ")
            .AppendLine("     ,CINT(IIF(B6.死球 IS NULL,0,B6.死球)) AS 死球 ")
            .AppendLine("     ,CINT(IIF(B7.犠打 IS NULL,0,B7.犠打)) AS 犠打  ")
            .AppendLine("     ,CINT(IIF(B9.犠飛 IS NULL,0,B9.犠飛)) AS 犠飛  ")
            .AppendLine("     ,CINT(A.暴投) AS 暴投  ")
            .AppendLine("     ,CINT(A.不正投球) AS 不正投球 ")
            .AppendLine("     ,CINT(A.失点) AS 失点 ")
            .AppendLine("     ,CINT(A.自責点) AS 自責点 ")
            .AppendLine("     ,CINT(A.投球N) AS 投球回2 ")
            .AppendLine(" FROM  ")
            ' The joins are nested in parentheses because Jet/Access SQL requires each join after
            ' the first to be bracketed.
            .AppendLine("     ((((((((リアルタイム投手 A  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            ' B1 counts every result row per pitcher 背番号 with no outcome filter, so 打者数 is the
            ' number of result rows recorded against that pitcher.
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 打者数  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            .AppendLine("    ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号, B.投手背番号  ")
            .AppendLine("     ) B1  ")
            .AppendLine(" ON  ")
            ' Both sides are cast with CINT so the numbers compare as integers. Matching on 背番号
            ' alone is enough because every subquery is already restricted to one game and team.
            ' Two pitcher rows with the same 背番号 would therefore show identical totals.
            .AppendLine("     CINT(B1.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("           B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 安打数  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            .AppendLine("    ")
            ' Every row with 成績種別 = 2 is counted as 安打数.
            .AppendLine("         AND B.成績種別 = 2  ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号, B.投手背番号  ")
            .AppendLine("     ) B2  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B2.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 本塁打  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            .AppendLine("    ")
            .AppendLine("         AND B.成績種別      = 2  ")
            ' 本塁打 narrows the 成績種別 = 2 rows to positions 7 through 9 whose 成績 text ends in '本'.
            .AppendLine("         AND B.成績ポジション BETWEEN 7 AND 9  ")
            .AppendLine("         AND B.成績 LIKE ('%本')  ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B3  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B3.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 三振  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            ' Only these three exact strings under 成績種別 1 count here. The other strikeout forms
            ' are counted in B10 and added to them.
            .AppendLine("         AND B.成績種別      = 1  ")
            .AppendLine("         AND (B.成績 = '空三振' or B.成績 = '見三振' or B.成績 = 'バ三振')  ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B4  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B4.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 四球  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            ' '四球' and '故四球' both add to 四球, and both need 成績種別 = 3.
            .AppendLine("         AND B.成績種別      = 3  ")
            .AppendLine("         AND (B.成績 = '四球' or B.成績 = '故四球')  ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B5  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B5.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 死球  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            ' 死球 counts only the exact string '死球' under 成績種別 = 3.
            .AppendLine("         AND B.成績種別      = 3  ")
            .AppendLine("         AND B.成績 = '死球'  ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B6  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B6.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )  ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("         SELECT  ")
            .AppendLine("              B.投手背番号  ")
            .AppendLine("             ,COUNT(B.投手背番号) AS 犠打  ")
            .AppendLine("         FROM  ")
            .AppendLine("             リアルタイム結果 B  ")
            .AppendLine("         WHERE  ")
            .AppendLine("                 B.試合番号      = :試合番号  ")
            .AppendLine("          AND B.チーム番号    = :チーム番号  ")
            .AppendLine("        ")
            ' Both 成績種別 1 and 4 are accepted, with 成績 ending in '犠打' or '犠打失'.
            .AppendLine("             AND (B.成績種別      = 1 OR B.成績種別      = 4)  ")
            .AppendLine("             AND (B.成績 Like '%犠打' or B.成績 Like '%犠打失') ")
            .AppendLine("         GROUP BY  ")
            .AppendLine("             B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B7  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B7.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )   ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 犠飛  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            .AppendLine("  ")
            ' This uses the same 成績種別 rule as 犠打, but matches endings '犠飛' or '犠飛失'.
            .AppendLine("        AND (B.成績種別      = 1 OR B.成績種別      = 4) ")
            .AppendLine("         AND (B.成績 Like '%犠飛' or B.成績 Like '%犠飛失') ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B9  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B9.投手背番号) = CINT(A.背番号)  ")
            .AppendLine(" )   ")
            .AppendLine(" LEFT OUTER JOIN  ")
            .AppendLine("     (  ")
            .AppendLine("     SELECT  ")
            .AppendLine("          B.投手背番号  ")
            .AppendLine("         ,COUNT(B.投手背番号) AS 振三振  ")
            .AppendLine("     FROM  ")
            .AppendLine("         リアルタイム結果 B  ")
            .AppendLine("     WHERE  ")
            .AppendLine("             B.試合番号      = :試合番号  ")
            .AppendLine("         AND B.チーム番号    = :チーム番号  ")
            ' These 成績種別 3 rows are not counted on their own. They feed only the 三振 total above.
            .AppendLine("         AND B.成績種別      = 3  ")
            .AppendLine("         AND (B.成績 = '暴振逃' or B.成績 = '捕振逃')  ")
            .AppendLine("     GROUP BY  ")
            .AppendLine("         B.試合番号,B.チーム番号,B.投手背番号  ")
            .AppendLine("     ) B10  ")
            .AppendLine(" ON  ")
            .AppendLine("     CINT(B10.投手背番号) = CINT(A.背番号)  ")
            ' Pitchers are filtered by 自チーム番号, while the joined counts came from rows filtered by
            ' チーム番号.
            .AppendLine(" WHERE  ")
            .AppendLine("         A.試合番号      = :試合番号  ")
            .AppendLine("     AND A.チーム番号    = :自チーム番号 ")
            ' Pitcher rows with an empty 選手名 are left out of the list.
            .AppendLine("     AND A.選手名 <> '' ")
            .AppendLine(" ORDER BY  ")
            .AppendLine("         A.登板順 ")
        End With

        ' The rows come back in 登板順 order, one per listed pitcher, with every count column already
        ' an integer.
        Return DoFill(sql.ToString(), param)

    End Function


End Class
