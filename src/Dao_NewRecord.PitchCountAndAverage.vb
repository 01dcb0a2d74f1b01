' Builds Access-style SQL text for record-ranking queries over per-game player statistics (選手成績),
' joined to 選手, チーム and 試合情報. Each query is passed to the inherited DoFill, and its DataTable is
' returned. Five of the six methods share one shape: a derived table aggregates a value per player
' or team per game and labels it with a fixed 項目, 項目ＩＤ and 区分. The outer WHERE then keeps only the
' rows whose 記録 appears in a TOP subquery that ranks the same aggregate, so every row tied at a
' winning value comes back. Record_This_Time_Saikou_Dagekiritsu does that filtering in HAVING
' instead, and none of the methods keep state between calls.
Option Strict Off
Option Explicit On

Imports System.Text

Partial Public Class Dao_NewRecord
    Inherits NC.Fx.Data.FxDao


    ''' <summary>
    ''' 個人・試合
    ''' </summary>
    ''' 最少 投球数
    Friend Function Record_This_Time_Saisho_Tokyusu(ByVal cnt As Integer) As DataTable
        ' Sums 選手成績.盗塁 per player per game for 区分 2 rows, tags each row with 項目ＩＤ 205, and keeps
        ' the rows whose sum equals one of the cnt smallest positive sums. The subquery finds
        ' those sums. cnt is an Integer, so only its decimal text is spliced in after TOP.
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    記録")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   試合番号")
            .AppendLine(",   区分")
            .AppendLine(",   チーム名")
            .AppendLine("FROM")
            .AppendLine("    (SELECT")
            ' Cstr turns 記録 into text. The final ORDER BY pads that text so it sorts by number.
            .AppendLine("         Cstr(Sum(選手成績.盗塁))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            ' Finds the opponent's name. For example, if the player's チーム番号 equals 先攻チーム番号, the
            ' IIF yields 後攻チーム番号, so チーム名２ names the other side.
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最少投球数(1試合)'                          AS 項目")
            .AppendLine("     ,   205                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   2                                            AS 区分")
            .AppendLine("     ,   チーム.チーム名                              AS チーム名")
            .AppendLine("     FROM ((選手成績")
            ' The joins are nested in parentheses, as the dialect requires when there is more than
            ' one join. Because they are LEFT JOINs, stat rows with no matching 選手, チーム or 試合情報
            ' row are still read.
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 2")
            ' The second branch of the OR repeats the first test, so the condition in effect is
            ' that 先７ is not blank after trimming.
            .AppendLine("     AND   (LEN(TRIM(試合情報.先７)) <> 0  OR (  LEN(TRIM(試合情報.先７)) <> 0 AND 試合情報.先合計 < 試合情報.後合計  ) )")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            ' Drops games whose 試合時間 has zero hours and zero minutes, as well as games where 試合時間
            ' is Null.
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         チーム.チーム名")
            .AppendLine("     ,   選手.選手名")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            ' Grouping on the opponent expression gives each group a single opponent for the チーム名２
            ' lookup.
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            ' Ordering inside the derived table does not set the order of the final rows. The
            ' outer ORDER BY at the end of the query does that.
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' The subquery sorts its grouped sums in ascending order, and TOP cnt takes the first
            ' ones. For example, with cnt = 3 and sums 1, 1, 2 and 4, it returns 1, 1 and 2, so
            ' any row whose 記録 is 1 or 2 is kept. Repeated sums therefore reduce the number of
            ' distinct winning values.
            .AppendLine("    記録 IN (SELECT TOP " & cnt)
            .AppendLine("                 SUM(選手成績.盗塁)")
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 2")
            ' These 補殺 tests apply per stat row, and only inside the subquery. Taken with the next
            ' line, a row with 補殺 = 6 counts only when 先合計 < 後合計, while 補殺 of 7 or more always
            ' counts if 先７ is non-blank. The derived table has no 補殺 filter, so any game's sum is
            ' kept if it equals a chosen value.
            .AppendLine("             AND   ((LEN(TRIM(試合情報.先７)) <> 0 ) AND 選手成績.補殺 >=6)")
            .AppendLine("             AND (選手成績.補殺 >=7 OR ( LEN(TRIM(試合情報.先７)) <> 0 AND 試合情報.先合計 < 試合情報.後合計  ))")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            ' Zero sums never become targets, so zero-valued rows in the derived table never match
            ' either.
            .AppendLine("                 SUM(選手成績.盗塁) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.盗塁)")
            ' Within equal sums, later games come first. This matters only when TOP cnt cuts
            ' through a run of equal sums.
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" ORDER BY ")
            ' Pads 記録 to four characters so that text order matches number order. For example, '7'
            ' becomes '0007' and '12' becomes '0012', so 7 sorts before 12, whereas the raw text
            ' '12' would sort before '7'.
            .AppendLine("    RIGHT('0000' & 記録,4)")
        End With

        ' The query is sent to DoFill as one string built from the appended lines.
        Return DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' 個人・試合
    ''' </summary>
    ''' 最多 投球数
    Friend Function Record_This_Time_Saita_Tokyusu() As DataTable
        ' Returns the player-game rows whose summed 選手成績.盗塁 equals the single largest positive
        ' sum, tagged with 項目ＩＤ 206. Only games where 先８ is blank or Null are counted here, the
        ' complement of the filter in Record_This_Time_Saita_Enchou_Tokyusu.
        Dim sql As New StringBuilder
        With sql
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
            .AppendLine("         Cstr(Sum(選手成績.盗塁))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多投球数(1試合)'                          AS 項目")
            .AppendLine("     ,   206                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   2                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 2")
            ' The ISNULL branch is needed because LEN(TRIM(Null)) is Null, not 0, so a Null 先８
            ' would otherwise fail the test. With this branch, a game with Null 先８ is counted here
            ' and never in the 207 query.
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
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' TOP 1 over a descending sort yields the maximum sum. Every player-game row tied at
            ' that value then passes the IN test.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 SUM(選手成績.盗塁)")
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
            .AppendLine("                 SUM(選手成績.盗塁) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.盗塁) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" ORDER BY ")
            ' This uses the same four-character padding as the minimum query, but sorts descending
            ' so the larger counts come first.
            .AppendLine("    RIGHT('0000' & 記録,4) DESC")
        End With

        Return DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' 個人・試合
    ''' </summary>
    ''' 最多 投球数（延長試合）
    Friend Function Record_This_Time_Saita_Enchou_Tokyusu() As DataTable
        ' Same shape as the 206 query, but restricted to games whose trimmed 先８ is non-blank, and
        ' tagged with 項目ＩＤ 207.
        Dim sql As New StringBuilder
        With sql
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
            .AppendLine("         Cstr(Sum(選手成績.盗塁))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多投球数(延長試合)'                       AS 項目")
            .AppendLine("     ,   207                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   2                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            .AppendLine("     LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("     LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("     WHERE 選手成績.区分 = 2")
            ' A Null 先８ gives Null here rather than true, so such games are left out. They appear
            ' in the 206 query instead.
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
            .AppendLine("                 SUM(選手成績.盗塁)")
            .AppendLine("             FROM  (選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN 選手 ON 選手成績.背番号 = 選手.背番号 AND 選手成績.チーム番号 = 選手.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 2")
            ' The subquery repeats the same 先８ test, so the maximum is taken only from the games
            ' the derived table can return.
            .AppendLine("             AND   (LEN(TRIM(試合情報.先８)) <> 0 )")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手.選手名")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            .AppendLine("                 SUM(選手成績.盗塁) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.盗塁) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" ORDER BY ")
            .AppendLine("    RIGHT('0000' & 記録,4) DESC")
        End With

        Return DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' チーム・試合
    ''' </summary>
    ''' 最高 打率
    Friend Function Record_This_Time_1Team_Saikou_Dagekiritsu() As DataTable
        ' Computes one batting rate per team per game from 区分 1 stat rows, labels it 項目ＩＤ 300 with
        ' output 区分 3, and returns every team-game tied at the highest positive rate.
        Dim sql As New StringBuilder
        With sql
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
            ' Rounds hits divided by at-bats to three places and formats the result. For example,
            ' 7 hits in 20 at-bats gives 350 + 0.5 = 350.5, INT gives 350, and the result is
            ' '0.350'; 5 in 16 gives 312.5 + 0.5 = 313, so '0.313'. A team with zero at-bats gets
            ' 0, which avoids dividing by zero.
            .AppendLine("         IIF(Sum(選手成績.打数) = 0, 0, FORMAT(INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000, '0.000'))  AS 記録")
            ' チーム名１ is the name of the team whose stats were summed, and チーム名２ is its opponent.
            ' The IIF picks the 先攻 or 後攻 name depending on which side the stat row's チーム番号
            ' matches.
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最高打率(チーム・1試合)'                             AS 項目")
            .AppendLine("     ,   300                                                   AS 項目ＩＤ")
            .AppendLine("     ,   3                                                     AS 区分")
            .AppendLine("     ,   選手成績.試合番号                                     AS 試合番号")
            .AppendLine("     FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            ' チーム is joined twice, once by 先攻チーム番号 and once as チーム_1 by 後攻チーム番号, so both names are
            ' available on every row.
            .AppendLine("     LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            ' Keeps a game if either side's 先７ or 後７ is non-blank after trimming.
            .AppendLine("     AND   (LEN(TRIM(先７)) <> 0 OR LEN(TRIM(後７)) <> 0)")
            .AppendLine("     GROUP BY")
            .AppendLine("         IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            ' Grouping by チーム番号 keeps the two teams in one game as separate rows.
            .AppendLine("     ,   選手成績.チーム番号")
            .AppendLine("     ORDER BY")
            .AppendLine("         IIF(Sum(選手成績.打数) = 0, 0, INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            ' Matching uses the formatted three-place text, so teams whose rates round alike tie.
            ' For example, 0.3125 and 0.3128 both become '0.313'.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 IIF(Sum(選手成績.打数) = 0, 0, FORMAT(INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000, '0.000'))")
            .AppendLine("             FROM ((選手成績")
            .AppendLine("             LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("             LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("             LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             AND   (LEN(TRIM(先７)) <> 0 OR LEN(TRIM(後７)) <> 0)")
            .AppendLine("             GROUP BY")
            .AppendLine("                 IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("             ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("             ,   選手成績.試合番号")
            .AppendLine("             ,   試合情報.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             ,   選手成績.チーム番号")
            .AppendLine("             HAVING")
            ' A best rate of 0 is never a target, so games with no hits produce no rows.
            .AppendLine("                 IIF(Sum(選手成績.打数) = 0, 0, INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 IIF(Sum(選手成績.打数) = 0, 0, INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000) DESC")
            ' Among equal rates, the latest game and end time is ordered first.
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

        ' There is no outer ORDER BY, so the row order is whatever DoFill receives.
        Return DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' 個人・大会
    ''' </summary>
    ''' 最高 打率
    Friend Function Record_This_Time_Saikou_Dagekiritsu() As DataTable
        ' Computes each player's rate over every game of the tournament, keeps only players who
        ' meet the plate-appearance threshold, and returns those tied at the highest rate. The
        ' result has no チーム名２ or 試合番号 column, unlike the other methods.
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    IIF(Sum(選手成績.打数) = 0, 0, FORMAT(INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000, '0.000'))  AS 記録")
            ' The player name comes from a correlated lookup by チーム番号 and 背番号, followed by the
            ' team name in ASCII parentheses rather than the full-width ones used elsewhere.
            .AppendLine(",   (SELECT 選手名 FROM 選手 WHERE チーム番号 = 選手成績.チーム番号 AND 背番号 = 選手成績.背番号) & '(' & IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) & ')' AS チーム名１")
            .AppendLine(",   '最高打率(個人・大会)' AS 項目")
            .AppendLine(",   301            AS 項目ＩＤ")
            .AppendLine(",   3              AS 区分")
            .AppendLine("FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("WHERE 選手成績.区分 = 1")
            .AppendLine("AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("GROUP BY")
            ' Groups per player across all games, with no 試合番号 in the key. The team-name
            ' expression depends only on 選手成績.チーム番号 and the game's sides, so in practice it does
            ' not split a player's rows.
            .AppendLine("    IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine(",   選手成績.チーム番号")
            .AppendLine(",   選手成績.背番号")
            .AppendLine("HAVING")
            ' The threshold is 規定打席 from the first row that 大会名 returns. For example, with a
            ' threshold of 10, a player with 9 plate appearances is left out even with a perfect
            ' rate.
            .AppendLine("    Sum(選手成績.打席数) >= (SELECT TOP 1 規定打席 FROM 大会名)")
            ' This compares the unformatted rounded number, unlike the per-game team query, which
            ' compares formatted text.
            .AppendLine("AND IIF(Sum(選手成績.打数) = 0, 0, INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000) IN (SELECT TOP 1")
            .AppendLine("                                                                                                             IIF(Sum(選手成績.打数) = 0, 0, INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000)")
            .AppendLine("                                                                                                         FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("                                                                                                         LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("                                                                                                         LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("                                                                                                         WHERE 選手成績.区分 = 1")
            .AppendLine("                                                                                                         AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("                                                                                                         AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("                                                                                                         GROUP BY")
            .AppendLine("                                                                                                             選手成績.チーム番号")
            .AppendLine("                                                                                                         ,   選手成績.背番号")
            ' The subquery applies the same threshold, so the top rate is taken only from
            ' qualifying players.
            .AppendLine("                                                                                                         HAVING Sum(選手成績.打席数) >= (SELECT TOP 1 規定打席 FROM 大会名)")
            .AppendLine("                                                                                                         ORDER BY")
            .AppendLine("                                                                                                             IIF(Sum(選手成績.打数) = 0, 0, INT(Sum(選手成績.安打) / Sum(選手成績.打数) * 1000 + 0.5) / 1000) DESC")
            .AppendLine("                                                                                                        )")
        End With

        Return DoFill(sql.ToString)

    End Function

    ''' <summary>
    ''' 個人・試合
    ''' </summary>
    ''' 最多 打点数
    Friend Function Record_This_Time_Saita_Daten() As DataTable
        ' Sums 選手成績.打点 per player per game for 区分 1 rows, tags each row with 項目ＩＤ 302, and returns
        ' every player-game tied at the largest positive sum.
        Dim sql As New StringBuilder
        With sql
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
            ' As in the other player queries, the sum is turned into text with Cstr before it is
            ' compared through IN.
            .AppendLine("         Cstr(Sum(選手成績.打点))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多打点数(個人・1試合)'                    AS 項目")
            .AppendLine("     ,   302                                          AS 項目ＩＤ")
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
            ' TOP 1 over the descending sort gives the single highest 打点 total. Later games come
            ' first among equal totals, but every tied row passes the IN test.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.打点)")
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
            ' A best total of 0 is never a target, so games with no 打点 produce no rows.
            .AppendLine("                 SUM(選手成績.打点) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.打点) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

        ' There is no outer ORDER BY here, so unlike the 盗塁 queries the rows are not sorted by 記録.
        Return DoFill(sql.ToString)

    End Function


End Class
