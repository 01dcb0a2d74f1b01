' Builds Access-style SQL for record-highlight lists and runs each query through DoFill, returning
' its DataTable. No fields are shared and each method builds its own query, so they can be called
' in any order. The two team methods total one stat per game over 区分 1 rows, keep the games that
' tie the highest total, and tag rows 区分 1 with 項目ＩＤ 109 or 110. The four individual methods tag
' rows 区分 2 with 項目ＩＤ 200–203. Two of them list pitchers who meet fixed zero-count conditions in a
' game. The other two keep the highest per-pitcher strikeout total.
Partial Public Class Dao_NewRecord
    Inherits NC.Fx.Data.FxDao

#Region "記録更新 記録表示"

#Region "記録更新 記録表示（今回記録）"


    ''' <summary>
    ''' 記録更新（今回） 試合別記録 チーム
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Shishikyu() As DataTable

        ' The SQL is built line by line with AppendLine, so each fragment ends in a line break and
        ' adjacent fragments never run together.
        Dim oStr As New System.Text.StringBuilder

        With oStr
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            ' Renames the derived table's 試合番号1 back to 試合番号 so callers see the same column name
            ' that the individual queries return.
            .AppendLine(",   試合番号1 AS 試合番号")
            .AppendLine(",   区分")
            ' Correlated subqueries split the game total per side by matching the derived row's
            ' チーム１ or チーム２ and 試合番号1. For example, 9 for one team and 6 for the other give 記録１ =
            ' 9, 記録２ = 6 and 記録 = 15.
            .AppendLine(",   (SELECT Sum(四球) + Sum(死球) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
            .AppendLine(",   (SELECT Sum(四球) + Sum(死球) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' Sums walks plus hit-by-pitch over every 区分 1 row of the game, because the grouping
            ' below yields one row per game. Cstr turns the total into text, and the outer IN test
            ' then compares that text to the numeric maximum.
            .AppendLine("         Cstr(Sum(選手成績.四球) + Sum(選手成績.死球)) AS 記録")
            .AppendLine("     ,   チーム.チーム名          AS チーム名１")
            .AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
            .AppendLine("     ,   試合情報.先合計          AS 先合計")
            .AppendLine("     ,   試合情報.後合計表示      AS 後合計")
            ' The fixed label and 項目ＩＤ 109 let callers tell this list apart when the tables from
            ' several methods are shown together.
            .AppendLine("     ,   '最多四死球試合'         AS 項目")
            .AppendLine("     ,   109                      AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
            .AppendLine("     ,   1                        AS 区分")
            .AppendLine("     ,   チーム.チーム番号        AS チーム１")
            .AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
            .AppendLine("     FROM")
            ' The LEFT JOINs keep every 選手成績 row. A row with no 試合情報 match still drops out,
            ' because the WHERE needs a non-null 試合時間.
            .AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            ' Drops games whose 試合時間 formats as hh:mm equal to 00:00. The null check before it
            ' keeps FORMAT from seeing a missing value.
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            ' Team names and numbers, both totals and the game number are grouped together, so
            ' each game gives one row whose sums cover both teams' players.
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   チーム_1.チーム名")
            .AppendLine("     ,   チーム.チーム番号")
            .AppendLine("     ,   チーム_1.チーム番号")
            .AppendLine("     ,   試合情報.先合計")
            .AppendLine("     ,   試合情報.後合計表示")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     )")
            .AppendLine("WHERE")
            ' TOP 1 over totals sorted in descending order yields the single highest game total.
            ' Ties on that value do not matter, because any extra rows hold the same number. Every
            ' game whose total equals it is kept: totals of 12, 15 and 15 return both games at 15.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                Sum(選手成績.四球) + Sum(選手成績.死球)")
            .AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            ' HAVING > 0 keeps zero-total games out. If no game has any walks or hit-by-pitch, the
            ' subquery is empty and the method returns an empty table.
            .AppendLine("                 Sum(選手成績.四球) + Sum(選手成績.死球) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.四球) + Sum(選手成績.死球) DESC")
            ' Date and end time break ties among equal totals, but only the total itself feeds the
            ' IN test.
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

        ' DoFill runs the finished SQL string and its DataTable is returned as is.
        Return DoFill(oStr.ToString)
    End Function

    ''' <summary>
    ''' Same shape as the walks query but totals 三振 per game, tagged 項目ＩＤ 110 with the label 最多三振試合.
    ''' </summary>
    Friend Function Record_This_Time_2Team_Saita_Sanshin() As DataTable

        Dim oStr As New System.Text.StringBuilder

        With oStr
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   試合番号1 AS 試合番号")
            .AppendLine(",   区分")
            ' Per-team strikeout split, correlated on the derived row's team and game number
            ' exactly as in the walks query.
            .AppendLine(",   (SELECT Sum(三振) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
            .AppendLine(",   (SELECT Sum(三振) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' Game-wide strikeout total over 区分 1 rows, turned to text for the outer IN
            ' comparison.
            .AppendLine("         Cstr(Sum(選手成績.三振)) AS 記録")
            .AppendLine("     ,   チーム.チーム名          AS チーム名１")
            .AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
            .AppendLine("     ,   試合情報.先合計          AS 先合計")
            .AppendLine("     ,   試合情報.後合計表示      AS 後合計")
            .AppendLine("     ,   '最多三振試合'           AS 項目")
            .AppendLine("     ,   110                      AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
            .AppendLine("     ,   1                        AS 区分")
            .AppendLine("     ,   チーム.チーム番号        AS チーム１")
            .AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
            .AppendLine("     FROM")
            .AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            ' Uses the same 試合時間 filter as the subquery below, so the maximum is taken over the
            ' same set of games the outer rows come from.
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   チーム_1.チーム名")
            .AppendLine("     ,   チーム.チーム番号")
            .AppendLine("     ,   チーム_1.チーム番号")
            .AppendLine("     ,   試合情報.先合計")
            .AppendLine("     ,   試合情報.後合計表示")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     )")
            .AppendLine("WHERE")
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                SUM(選手成績.三振)")
            .AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            ' Games with zero strikeouts cannot set the maximum. If every game has zero, the
            ' result is empty.
            .AppendLine("                 Sum(選手成績.三振) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.三振) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

        ' Returns whatever DoFill produces for the built SQL.
        Return DoFill(oStr.ToString)
    End Function

    ''' <summary>
    ''' 記録更新（今回） 試合別記録 個人（第１回）
    ''' </summary>
    Friend Function Record_This_Time_Saita_Kanzen_Shiai() As DataTable

        Dim oStr As New System.Text.StringBuilder

        With oStr
            .AppendLine("SELECT")
            ' 記録 is an empty string because this list only names who did it and has no count to
            ' show.
            .AppendLine("    ''                AS 記録")
            .AppendLine(",   '完全試合'        AS 項目")
            .AppendLine(",   200               AS 項目ＩＤ")
            ' Player name and own team name are joined with & into one display value such as
            ' "Name（Team）". If the 選手 join finds no match, Access's & treats the null as empty
            ' text.
            .AppendLine(",   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            ' IIF picks the other side of the game: if the player's team batted first, the
            ' opponent is the 後攻 team, otherwise the 先攻 team.
            .AppendLine(",   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号))  AS チーム名２")
            .AppendLine(",   選手成績.試合番号 AS 試合番号")
            .AppendLine(",   2                 AS 区分")
            .AppendLine("FROM ((選手成績")
            .AppendLine("LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) AND (選手成績.チーム番号 = 選手.チーム番号))")
            .AppendLine("LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            ' The IN subquery finds games where, per team, exactly one row meets the conditions.
            ' The outer WHERE then repeats those row conditions so only that qualifying row is
            ' returned, not every row of the game.
            .AppendLine("WHERE 選手成績.試合番号 IN (SELECT")
            .AppendLine("                                選手成績.試合番号")
            .AppendLine("                            FROM  選手成績")
            .AppendLine("                            LEFT  JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            ' A qualifying row has zero walks, hit-by-pitch, hits, runs and 打撃妨, and exactly 21 in
            ' both 打席数 and 打数.
            .AppendLine("                            WHERE 選手成績.四球 = 0")
            .AppendLine("                            AND   選手成績.死球 = 0")
            .AppendLine("                            AND   選手成績.安打 = 0")
            .AppendLine("                            AND   選手成績.得点 = 0")
            .AppendLine("                            AND   選手成績.区分 = 2")
            .AppendLine("                            AND   選手成績.補殺 > 0")
            .AppendLine("                            AND   選手成績.打席数 = 21")
            .AppendLine("                            AND   選手成績.打数 = 21")
            .AppendLine("                            AND   選手成績.打撃妨 = 0")
            ' 補殺 must exceed 6 in both branches. A 後攻 team row needs nothing more, while a 先攻 team
            ' row also needs the last character of 後７ to be neither x nor X. Right returns the
            ' last character, so a 後７ ending in lowercase or uppercase x excludes the 先攻 side.
            .AppendLine("                            AND   (   (    選手成績.補殺 > 6")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.後攻チーム番号)")
            .AppendLine("                                   OR")
            .AppendLine("                                      (    選手成績.補殺 > 6")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("                                       AND (Right(試合情報.後７, 1) <> 'x' AND Right(試合情報.後７, 1) <> 'X'))")
            .AppendLine("                                  )")
            .AppendLine("                            GROUP BY")
            .AppendLine("                                選手成績.チーム番号")
            .AppendLine("                            ,   選手成績.試合番号")
            .AppendLine("                            ,   試合情報.試合日")
            .AppendLine("                            ,   試合情報.終了時間")
            .AppendLine("                            HAVING")
            ' COUNT = 1 per team and game: if two rows of the same team in one game both met the
            ' conditions, that team's game would not qualify.
            .AppendLine("                                COUNT(選手成績.試合番号) = 1")
            ' This ORDER BY only sorts the IN list. The outer query has no ORDER BY, so the
            ' returned row order is left to the database.
            .AppendLine("                            ORDER BY")
            .AppendLine("                                試合情報.試合日 DESC")
            .AppendLine("                            ,   試合情報.終了時間 DESC)")
            ' These repeated conditions must stay in step with the subquery. Otherwise the outer
            ' query could return rows that did not make the game qualify.
            .AppendLine("AND 選手成績.四球 = 0")
            .AppendLine("AND 選手成績.死球 = 0")
            .AppendLine("AND 選手成績.安打 = 0")
            .AppendLine("AND 選手成績.得点 = 0")
            .AppendLine("AND 選手成績.区分 = 2")
            .AppendLine(" AND   選手成績.打席数 = 21")
            .AppendLine(" AND   選手成績.打数 = 21")
            .AppendLine(" AND   選手成績.打撃妨 = 0")
            .AppendLine("AND 選手成績.補殺 > 0")
            .AppendLine("AND (   (    選手成績.補殺 > 6")
            .AppendLine("         AND 選手成績.チーム番号 = 試合情報.後攻チーム番号)")
            .AppendLine("     OR (    選手成績.補殺 > 6")
            .AppendLine("         AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("         AND (Right(試合情報.後７, 1) <> 'x' AND Right(試合情報.後７, 1) <> 'X'))")
            .AppendLine("    )")

        End With

        ' Returns DoFill's result, which has no rows when no game qualifies.
        Return DoFill(oStr.ToString)
    End Function

    ''' <summary>
    ''' 記録更新（今回） 試合別記録 個人（１試合）
    ''' </summary>
    ''' <remarks>無安打無得点試合</remarks>
    Friend Function Record_This_Time_Saita_Muanda_Mutokuten_Shiai() As DataTable

        Dim oStr As New System.Text.StringBuilder

        With oStr
            .AppendLine("SELECT")
            ' Same column layout as the 完全試合 query, with 項目ＩＤ 201, so both tables can be merged or
            ' shown alike.
            .AppendLine("    ''                                           AS 記録")
            .AppendLine(",   '無安打無得点試合'                           AS 項目")
            .AppendLine(",   201                                          AS 項目ＩＤ")
            .AppendLine(",   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine(",   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号))  AS チーム名２")
            .AppendLine(",   選手成績.試合番号                            AS 試合番号")
            .AppendLine(",   2                                            AS 区分")
            .AppendLine("FROM  ((選手成績")
            .AppendLine("LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) AND (選手成績.チーム番号 = 選手.チーム番号))")
            .AppendLine("LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("WHERE 選手成績.試合番号 IN (SELECT")
            .AppendLine("                                選手成績.試合番号")
            .AppendLine("                            FROM  選手成績")
            .AppendLine("                            LEFT  JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("                            WHERE")
            .AppendLine("                                  選手成績.区分  = 2")
            .AppendLine("                            AND   選手成績.安打  = 0")
            .AppendLine("                            AND   選手成績.得点  = 0")
            .AppendLine("                            AND   選手成績.補殺  > 0")
            ' Game-level rules: the two game totals must differ and must not both be zero. The
            ' outer query does not repeat them, because the game number must already be in this
            ' list.
            .AppendLine("                            AND   試合情報.先合計 <> 試合情報.後合計")
            .AppendLine("                            AND   (試合情報.先合計 <> 0 OR 試合情報.後合計 <> 0 )")
            ' Each branch needs at least one nonzero count among 四球, 死球 or 打撃妨, so a row with all
            ' three at zero never matches here. For example, a 後攻 row with 0 hits, 0 runs, 1 walk
            ' and 補殺 7 qualifies.
            .AppendLine("                            AND   (   (    (選手成績.四球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("                                       AND 選手成績.補殺  > 6")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.後攻チーム番号)")
            .AppendLine("                                   OR")
            .AppendLine("                                      (     (選手成績.死球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("                                       AND 選手成績.補殺  > 6")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.後攻チーム番号)")
            .AppendLine("                                   OR")
            ' 先攻 rows take the same 補殺 > 6 test only when 後７ does not end in x or X.
            .AppendLine("                                      (    (選手成績.四球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("                                       AND 選手成績.補殺  > 6")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("                                       AND (Right(試合情報.後７, 1) <> 'x' And Right(試合情報.後７, 1) <> 'X' ))")
            .AppendLine("                                   OR")
            .AppendLine("                                      (    (選手成績.死球 <> 0  OR 選手成績.打撃妨 <> 0)")
            .AppendLine("                                       AND 選手成績.補殺  > 6")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("                                       AND (Right(試合情報.後７, 1) <> 'x' And Right(試合情報.後７, 1) <> 'X'))")
            .AppendLine("                                   OR")
            ' When 後７ does end in x or X, a 先攻 row needs only 補殺 > 5. This branch checks 四球 or 打撃妨
            ' but not 死球, so a 先攻 row whose only nonzero count is 死球 does not qualify under it.
            .AppendLine("                                      (    (選手成績.四球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("                                       AND 選手成績.補殺  > 5")
            .AppendLine("                                       AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("                                       AND (Right(試合情報.後７, 1) = 'x' Or Right(試合情報.後７, 1) = 'X'))")
            .AppendLine("                                  )")
            .AppendLine("                            GROUP BY")
            .AppendLine("                                選手成績.チーム番号")
            .AppendLine("                            ,   選手成績.試合番号")
            .AppendLine("                            ,   試合情報.試合日")
            .AppendLine("                            ,   試合情報.終了時間")
            .AppendLine("                            HAVING")
            ' As in the 完全試合 query, a team qualifies in a game only when exactly one of its rows
            ' meets the conditions.
            .AppendLine("                                COUNT(選手成績.試合番号) = 1")
            .AppendLine("                            ORDER BY")
            .AppendLine("                                試合情報.試合日 DESC")
            .AppendLine("                            ,   試合情報.終了時間 DESC)")
            ' Repeats the per-row conditions so that, within a qualifying game, only the matching
            ' player's row is returned.
            .AppendLine("AND   選手成績.区分  = 2")
            .AppendLine("AND   選手成績.安打  = 0")
            .AppendLine("AND   選手成績.得点  = 0")
            .AppendLine("AND   選手成績.補殺  > 0")
            .AppendLine("AND   (   (    (選手成績.四球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("           AND 選手成績.補殺  > 6")
            .AppendLine("           AND 選手成績.チーム番号 = 試合情報.後攻チーム番号)")
            .AppendLine("       OR")
            .AppendLine("          (    (選手成績.死球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("           AND 選手成績.補殺  > 6")
            .AppendLine("           AND 選手成績.チーム番号 = 試合情報.後攻チーム番号)")
            .AppendLine("       OR")
            .AppendLine("          (    (選手成績.四球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("           AND 選手成績.補殺  > 6")
            .AppendLine("           AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("           AND (Right(試合情報.後７, 1) <> 'x' And Right(試合情報.後７, 1) <> 'X' ))")
            .AppendLine("       OR")
            .AppendLine("          (    (選手成績.死球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("           AND 選手成績.補殺  > 6")
            .AppendLine("           AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("           AND (Right(試合情報.後７, 1) <> 'x' And Right(試合情報.後７, 1) <> 'X'))")
            .AppendLine("       OR")
            .AppendLine("          (    (選手成績.四球 <> 0 OR 選手成績.打撃妨 <> 0)")
            .AppendLine("           AND 選手成績.補殺  > 5")
            .AppendLine("           AND 選手成績.チーム番号 = 試合情報.先攻チーム番号")
            .AppendLine("           AND (Right(試合情報.後７, 1) = 'x' Or Right(試合情報.後７, 1) = 'X'))")
            .AppendLine("      )")

            ' The Return sits inside the With block, which still hands back DoFill's table for the
            ' finished SQL.
            Return DoFill(oStr.ToString)

        End With
    End Function

    ''' <summary>
    ''' 記録更新（今回） 個人（第5回）
    ''' </summary>
    ''' <remarks>最多奪三振（1試合）</remarks>
    Friend Function Record_This_Time_Saita_Datsusanshin() As DataTable

        Dim oStr As New System.Text.StringBuilder

        With oStr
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
            ' Sums 三振 per pitcher per game (区分 2). The sum is turned to text for the outer IN test
            ' against the numeric maximum.
            .AppendLine("         Cstr(Sum(選手成績.三振))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            ' The opponent team name is found with the same IIF swap of 先攻 and 後攻, and that
            ' expression is also grouped below so the correlated lookup is allowed.
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多奪三振(1試合)'                          AS 項目")
            .AppendLine("     ,   202                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   2                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 2")
            ' Keeps only games whose 先８ is blank after trimming or null. LEN(TRIM(Null)) is null
            ' and fails the = 0 test, so the ISNULL branch is what lets null 先８ through.
            .AppendLine("     AND   (LEN(TRIM(試合情報.先８)) = 0 OR ISNULL(TRIM(試合情報.先８)))")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   選手.選手名")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            ' This ORDER BY only applies inside the derived table. The outer SELECT does not sort,
            ' so callers should not rely on the row order.
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' The highest single-game total among pitchers in games that pass the same 先８ and 試合時間
            ' filters. Every pitcher-game row that equals it is returned: totals of 11 in two
            ' different games give two rows.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 SUM(選手成績.三振)")
            ' Groups by player name, not by team, to rank totals, while the outer rows are grouped
            ' with the team name as well. Rows are still selected by value equality alone.
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 2")
            .AppendLine("             AND   (LEN(TRIM(試合情報.先８)) = 0 OR ISNULL(TRIM(試合情報.先８)))")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            ' Rows with zero strikeouts never become the maximum. If all are zero, no rows come
            ' back.
            .AppendLine("                 Sum(選手成績.三振) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.三振) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")


        End With

        ' Returns DoFill's table for the built query.
        Return DoFill(oStr.ToString)
    End Function

    ''' <summary>
    ''' 記録更新（今回） 個人（第6回）
    ''' </summary>
    ''' <remarks>最多奪三振（延長試合）</remarks>
    Friend Function Record_This_Time_Saita_Enchou_Datsusanshin() As DataTable

        ' Mirrors the single-game strikeout query, except for the 先８ test and the 項目ＩＤ 203 tag.
        Dim oStr As New System.Text.StringBuilder

        With oStr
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
            .AppendLine("         Cstr(Sum(選手成績.三振))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号))  AS チーム名２")
            .AppendLine("     ,   '最多奪三振(延長試合)'                       AS 項目")
            .AppendLine("     ,   203                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   2                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 2")
            ' The reverse of the single-game filter: only games whose trimmed 先８ has length above
            ' zero. A null 先８ makes the comparison null, so those games are excluded here as well
            ' as from the 先８-blank list.
            .AppendLine("     AND   (LEN(TRIM(試合情報.先８)) <> 0 )")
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
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 SUM(選手成績.三振)")
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 2")
            ' The maximum is taken over the same 先８-nonblank games as the outer rows, so the two
            ' lists never compare against each other's records.
            .AppendLine("             AND   (LEN(TRIM(試合情報.先８)) <> 0 )")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            .AppendLine("                 Sum(選手成績.三振) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.三振) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")

        End With
        ' Returns DoFill's table, which is empty when no game passes the 先８ test.
        Return DoFill(oStr.ToString)
    End Function

#End Region
#End Region

End Class
