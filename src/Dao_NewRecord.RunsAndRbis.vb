' Finds single-game record holders: the most runs batted in by a team, the most runs by one player
' and the most runs by a team. Each method builds one SQL text and hands it to the inherited
' DoFill, so the methods share no state and can be called in any order. Each query has two parts:
' an inner query that totals per group, and a TOP 1 subquery that finds the highest positive
' total. The outer filter then keeps every group whose total equals that maximum, so ties yield
' several rows. Every row carries a label, a fixed 項目ＩＤ, 区分 3 and the game number.
Option Strict On
Option Explicit On

Imports NC.Fx.Data
Imports NC.Fx
Imports System.Data.OleDb
Imports System.Text

Partial Public Class Dao_NewRecord
    Inherits FxDao

#Region "登録系DB:最多打点数(チーム)"
    ''' <summary>
    ''' Returns one row per team-game whose summed 打点 equals the best positive team total. If teams
    ''' A (game 12) and B (game 15) both reach 7 and no one exceeds it, both rows come back with 記録
    ''' "7". The table is empty when no team-game sums above 0.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Daten() As DataTable
        Dim sb As New Text.StringBuilder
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
            ' The total becomes text here, while the outer IN compares it with the numeric Sum
            ' from the subquery.
            .AppendLine("         Cstr(Sum(選手成績.打点))                              AS 記録")
            ' Puts the scoring team's own name in チーム名１ and the opponent's in チーム名２. If the
            ' player's team number matches the batting-first team, that team's name goes first;
            ' otherwise the batting-second name does.
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多打点数(チーム・1試合)'                           AS 項目")
            .AppendLine("     ,   303                                                   AS 項目ＩＤ")
            .AppendLine("     ,   3                                                     AS 区分")
            .AppendLine("     ,   選手成績.試合番号                                     AS 試合番号")
            .AppendLine("     FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号)")
            .AppendLine("     LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号)")
            .AppendLine("     LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            ' Only 選手成績 rows with 区分 1 count. A game is kept only when its game time is present
            ' and does not format to 00:00. This excludes unplayed or unfinished games. The
            ' subquery repeats the same three conditions so both parts rank the same set.
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("     GROUP BY")
            .AppendLine("         IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名)")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名)")
            .AppendLine("     ,   選手成績.試合番号")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間")
            ' Grouping by team number gives each side of a game its own total, even though the
            ' name expressions already differ per side.
            .AppendLine("     ,   選手成績.チーム番号")
            .AppendLine("     ORDER BY")
            ' This ordering only arranges the derived rows. Which rows survive is decided solely
            ' by the outer IN filter.
            .AppendLine("         Sum(選手成績.打点) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            ' The subquery keeps only the value of the largest team-game total. Its date and
            ' end-time ordering just breaks ordering ties and cannot change that value.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.打点)")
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
            ' Zero totals are dropped here. A season with no RBIs yields no value from TOP 1, so
            ' the outer query returns nothing.
            .AppendLine("                 Sum(選手成績.打点) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.打点) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With
        ' The finished SQL is passed unchanged to the inherited DoFill, and its DataTable is
        ' returned as is.
        Return Me.DoFill(sb.ToString)
    End Function
#End Region

#Region "登録系DB:最多得点(個人)"
    ''' <summary>
    ''' Returns player-game rows whose summed 得点 equals the best positive single-game total of any
    ''' player, with ties kept. The same filters as the team queries apply (区分 1, a non-zero game
    ''' time). 項目ＩＤ is 305.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Tokuten() As DataTable

        Dim sb As New Text.StringBuilder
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
            .AppendLine("         Cstr(Sum(選手成績.得点))                     AS 記録")
            ' チーム名１ holds the player name followed by the player's team in full-width parentheses.
            .AppendLine("     ,   選手.選手名 & '（' & チーム.チーム名 & '）'  AS チーム名１")
            ' Looks up the opponent's name with a correlated subquery. If the player's team batted
            ' first, it uses 後攻チーム番号; otherwise it uses 先攻チーム番号.
            .AppendLine("     ,   (SELECT チーム名 FROM チーム WHERE チーム番号 = IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)) AS チーム名２")
            .AppendLine("     ,   '最多得点(個人・1試合)'                      AS 項目")
            .AppendLine("     ,   305                                          AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号                            AS 試合番号")
            .AppendLine("     ,   3                                            AS 区分")
            .AppendLine("     FROM ((選手成績")
            ' Players are matched on both back number and team number, because a back number alone
            ' can repeat across teams.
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
            ' The opponent-number expression must appear in GROUP BY because the correlated
            ' subquery in the select list depends on it.
            .AppendLine("     ,   IIF(選手成績.チーム番号 = 試合情報.先攻チーム番号, 試合情報.後攻チーム番号, 試合情報.先攻チーム番号)")
            .AppendLine("     ORDER BY 試合情報.試合日, 試合情報.終了時間")
            .AppendLine("    )")
            .AppendLine("WHERE")
            ' This subquery groups by player name, game, 選手成績.試合日 and end time, without a team
            ' column. Its TOP 1 gives the largest such total.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.得点)")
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
            ' Players with zero runs are excluded. If nobody scored, the subquery is empty and so
            ' is the result.
            .AppendLine("                 SUM(選手成績.得点) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.得点) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With
        Return Me.DoFill(sb.ToString)
    End Function
#End Region

#Region "登録系DB:最多得点(チーム)"
    ''' <summary>
    ''' Mirrors the team RBI query with 得点 summed instead of 打点 and 項目ＩＤ 306. Changes to the join,
    ''' filter or grouping logic normally need to be made in both methods.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Tokuten() As DataTable
        Dim sb As New Text.StringBuilder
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
            ' As in the RBI query, a team-game total is stored as text, and several team-games can
            ' share the maximum.
            .AppendLine("         Cstr(Sum(選手成績.得点))                              AS 記録")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム.チーム名, チーム_1.チーム名) AS チーム名１")
            .AppendLine("     ,   IIf(選手成績.チーム番号 = 試合情報.先攻チーム番号, チーム_1.チーム名, チーム.チーム名) AS チーム名２")
            .AppendLine("     ,   '最多得点(チーム・1試合)'                             AS 項目")
            .AppendLine("     ,   306                                                   AS 項目ＩＤ")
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
            .AppendLine("         Sum(選手成績.得点) DESC")
            .AppendLine("     ,   試合情報.試合日")
            .AppendLine("     ,   試合情報.終了時間)")
            .AppendLine("WHERE")
            ' The maximum is recomputed here with the same joins, filters and grouping as the
            ' inner query. This makes both sides total the same groups.
            .AppendLine("    記録 IN (SELECT TOP 1")
            .AppendLine("                 Sum(選手成績.得点)")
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
            ' With no team-game scoring above 0, the subquery returns no value and the method
            ' returns an empty table.
            .AppendLine("                 Sum(選手成績.得点) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.得点) DESC")
            .AppendLine("             ,   試合情報.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With
        ' The SQL string is passed to DoFill, and its DataTable is returned as is.
        Return Me.DoFill(sb.ToString)
    End Function
#End Region

End Class
