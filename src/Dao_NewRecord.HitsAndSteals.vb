' Builds Access/Jet-dialect SQL for single-game record leaders and returns each result as a
' DataTable, one Friend function per record. Each function appends its query to a StringBuilder
' line by line and passes the finished text to DoFill. The functions take no arguments and share
' no state, so they can be called in any order. Every query reads 選手成績 rows with 区分 = 1, joins
' 試合情報, チーム and 選手 for labels and dates, and names its columns 記録, 項目, 項目ＩＤ, チーム名１, チーム名２, 試合番号
' and 区分. The 区分 3 queries return every team or player whose game total equals the top total,
' while the 区分 2 queries take TOP 1 of a sorted aggregate.
Imports System
Imports NC.Fx
Imports NC.Fx.Data
Imports NC.Fx.Data.SqlAccess
Imports NC.Fx.Communication
Imports NCCommonLib
Imports System.Data.OleDb

Partial Public Class Dao_NewRecord : Inherits FxDao

#Region " 履歴取得 "
    '===================================================================================
    ' チーム、試合毎の履歴 データ取得
    '===================================================================================
    Friend Function Record_This_Time_1Team_Saita_Niruida() As DataTable
        ' Per-team doubles leader for one game. The inner query totals 選手成績.二塁打 for each team in
        ' each game. The outer WHERE keeps only the inner rows whose total matches the value from
        ' the TOP 1 subquery, so ties across games all come back. Example: team A has 3 in game 5,
        ' team B has 3 in game 8, and every other team-game has 2 or fewer. The subquery yields 3,
        ' and both rows are returned with 項目ＩＤ 319 and 区分 3.
        Dim pSb As New System.Text.StringBuilder

        With pSb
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
            ' 記録 is converted to text with Cstr, so it is a string in this result, unlike the CInt
            ' totals of the 区分 2 methods below.
            .AppendLine("         Cstr(Sum(選手成績.二塁打))                            AS 記録")
            ' チーム名１ is the team whose rows are summed. It is the 先攻 name from チーム when the row's
            ' チーム番号 equals 先攻チーム番号, otherwise the 後攻 name from チーム_1. チーム名２ swaps the two branches
            ' and so gives the other team of that game.
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多二塁打(チーム・1試合)'                           AS 項目")
            .AppendLine("     ,   319                                                   AS 項目ＩＤ")
            .AppendLine("     ,   3                                                     AS 区分")
            .AppendLine("     ,   選手成績.試合番号                                     AS 試合番号")
            ' チーム is joined twice, once on 先攻チーム番号 and once as チーム_1 on 後攻チーム番号, so both team
            ' names of the game are available to the IIf expressions.
            .AppendLine("     FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("     LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            ' Games whose 試合時間 is Null or formats as 00:00 are excluded here and again in the
            ' subquery, so such a game never produces a row. Rows with no matching 試合情報 also fall
            ' out here, because their 試合時間 is Null.
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            ' The GROUP BY includes 選手成績.チーム番号 and both IIf name expressions, so each group is one
            ' team in one game. 試合日 and 終了時間 must be in the GROUP BY to be usable in the ORDER BY
            ' of this aggregate query.
            .AppendLine("     GROUP BY")
            .AppendLine("         IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            .AppendLine("     ,   選手成績.チーム番号")
            .AppendLine("     ORDER BY")
            .AppendLine("         Sum(選手成績.二塁打) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            ' The subquery repeats the same joins, filters and grouping, keeps only positive
            ' totals via HAVING, and sorts by total descending, so its first row carries the
            ' highest total. When no team-game has a positive total, it returns nothing, the IN
            ' list is empty, and the method returns an empty table.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.二塁打)")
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
            .AppendLine("                 Sum(選手成績.二塁打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.二塁打) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            ' The outer query also excludes rows whose 記録 is zero.
            .AppendLine(" AND 記録 <> 0")
        End With
        ' The DataTable that DoFill produces for this SQL is returned directly.
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Per-player hits leader for one game, 項目ＩＤ 321. It has the same outer/inner shape as the team
    ''' version but groups per player and game. チーム名１ joins 選手名 with the player's own team name in
    ''' full-width brackets, so a player on team A gets the name followed by （A）.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Anda() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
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
            .AppendLine("         Cstr(Sum(選手成績.安打))                     AS 記録")
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            ' A correlated subquery on チーム looks up チーム名２. When the player's チーム番号 equals 先攻チーム番号
            ' it uses the 後攻 team number, otherwise the 先攻 one, which gives the opposing team's
            ' name.
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多安打数(個人・1試合)'                    AS 項目")
            .AppendLine("     ,   321                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   3                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            ' 選手 is matched on the pair 背番号 and チーム番号. A 選手成績 row with no match still appears,
            ' with a Null 選手名 that the & concatenation above treats as empty.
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
            ' The opponent-number IIf is grouped because the correlated subquery for チーム名２ depends
            ' on it.
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            ' This inner sort uses only 試合日 and 終了時間, and the outer query adds no ORDER BY of its
            ' own.
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.安打)")
            ' The subquery joins only 試合情報 and 選手. It groups by 選手名, 試合番号, 選手成績.試合日 and 終了時間
            ' rather than by the inner query's team columns, and its top positive hits total is
            ' the value the outer 記録 must match.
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
            .AppendLine("                 SUM(選手成績.安打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.安打) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Per-team hits leader for one game, 項目ＩＤ 322. It is built like the team doubles query above,
    ''' with 安打 summed in place of 二塁打, and チーム名１/チーム名２ are the batting team and its opponent.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Anda() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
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
            .AppendLine("         Cstr(Sum(選手成績.安打))                              AS 記録")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多安打数(チーム・1試合)'                           AS 項目")
            .AppendLine("     ,   322                                                   AS 項目ＩＤ")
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
            .AppendLine("         Sum(選手成績.安打) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.安打)")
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
            ' Example: totals of 12, 12 and 9 across three team-games give a subquery value of 12
            ' and two returned rows. All-zero totals give no subquery row and an empty table.
            .AppendLine("                 Sum(選手成績.安打) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.安打) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Per-player stolen-base leader, 項目ＩＤ 327. It is the same query as the per-player hits method,
    ''' with 盗塁 in place of 安打.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Tourui() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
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
            .AppendLine("     ,   '最多盗塁数(個人・1試合)'                    AS 項目")
            .AppendLine("     ,   327                                          AS 項目ＩＤ")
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
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.盗塁)")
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
            ' If no player has a positive 盗塁 total in any qualifying game, this HAVING leaves the
            ' subquery empty, and the method returns no rows rather than a list of zero records.
            .AppendLine("                 SUM(選手成績.盗塁) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.盗塁) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Per-team stolen-base leader, 項目ＩＤ 328. It is the team doubles query with 盗塁 summed.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Tourui() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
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
            .AppendLine("         Cstr(Sum(選手成績.盗塁))                              AS 記録")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多盗塁数(チーム・1試合)'                           AS 項目")
            .AppendLine("     ,   328                                                   AS 項目ＩＤ")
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
            ' The inner sort puts earlier 試合日 and 終了時間 first among equal totals, while the
            ' subquery sorts dates descending. Neither order changes which rows the outer IN
            ' filter keeps, since that filter matches on the total only.
            .AppendLine("     ORDER BY")
            .AppendLine("         Sum(選手成績.盗塁) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.盗塁)")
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
            .AppendLine("                 Sum(選手成績.盗塁) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.盗塁) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
            .AppendLine(" AND 記録 <> 0")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Most 打席数 by one player in one game, 項目ＩＤ 201 and 区分 2. This is a single aggregate query with
    ''' TOP 1: totals are sorted descending, with the earliest 試合日 and then 終了時間 first among equal
    ''' totals. It has no 試合時間 filter and no HAVING, so games without a recorded time count, and a
    ''' zero total can still be returned.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Dasekisu() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            ' 記録 is an integer via CInt here. チーム名１ holds the team name and チーム名２ the player name,
            ' the reverse of the per-player 区分 3 methods, where チーム名１ carries the player.
            .AppendLine("  CINT(Sum(選手成績.打席数)) AS 記録,   ")
            .AppendLine(" '最多打席数' AS 項目,   ")
            .AppendLine(" Cint(201) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            ' These are the same joins as the per-player 区分 3 queries. 試合情報 is used here only for
            ' 試合日 and 終了時間 in the grouping and sort.
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) ")
            .AppendLine("   LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) ")
            .AppendLine("   LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            ' The literals 201 and 2 in the GROUP BY are constants, so they don't split groups.
            ' Each group is one team name, player name and game.
            .AppendLine(" 201,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY ")
            ' Example: totals of 6 in games 3 and 9 and 5 elsewhere. Both 6s sort first, and the
            ' one with the earlier 試合日, or the earlier 終了時間 on the same day, heads the result.
            .AppendLine(" Sum(選手成績.打席数) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Most 打数 by a player in one game, 項目ＩＤ 202. It is the same query as the 打席数 method, with 打数
    ''' summed.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Dasuu() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine("  Cint(Sum(選手成績.打数)) AS 記録,   ")
            .AppendLine(" '最多打数' AS 項目,   ")
            .AppendLine(" Cint(202) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) ")
            .AppendLine("   LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) ")
            .AppendLine("   LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY ")
            .AppendLine(" 202,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY ")
            .AppendLine(" Sum(選手成績.打数) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Most sacrifices by a player in one game, 項目ＩＤ 206. 記録 adds the game totals of 犠牲打バント and
    ''' 犠牲打フライ, so 2 and 1 give 3.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Gida() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
            .AppendLine("SELECT DISTINCTROW TOP 1")
            ' If either column sums to Null for a group, the addition is Null, and the HAVING
            ' below drops that group.
            .AppendLine(" Cint(Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ)) AS 記録,   ")
            .AppendLine(" '最多犠打数' AS 項目,   ")
            .AppendLine(" Cint(206) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1)) GROUP BY 206,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            ' Unlike the 打席数 and 打数 methods, HAVING rejects zero totals here, so data with no
            ' sacrifices returns no rows.
            .AppendLine(" HAVING (((Sum([選手成績].[犠牲打バント])+Sum([選手成績].[犠牲打フライ]))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return DoFill(pSb.ToString)
    End Function
    ''' <summary>
    ''' Most 四球 plus 死球 by a player in one game, 項目ＩＤ 207. The two game totals are added, so 1 and 2
    ''' give 3, with the same Null and HAVING behaviour as the sacrifice method.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Shishikyu() As DataTable
        Dim pSb As New System.Text.StringBuilder

        With pSb
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum([選手成績].[四球])+Sum([選手成績].[死球])) AS 記録,   ")
            .AppendLine(" '最多四死数' AS 項目,   ")
            .AppendLine(" Cint(207) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1)) GROUP BY 207,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            .AppendLine(" HAVING (((Sum([選手成績].[四球])+Sum([選手成績].[死球]))>0))")
            ' The sort matches the other 区分 2 methods: highest total first, then earliest 試合日 and
            ' 終了時間.
            .AppendLine(" ORDER BY Sum([選手成績].[四球])+Sum([選手成績].[死球]) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return DoFill(pSb.ToString)
    End Function
#End Region

End Class
