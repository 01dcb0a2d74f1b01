' Builds one-row record queries for a single game in Access (Jet) SQL. Each method assembles its
' statement in a local StringBuilder, passes the text to the inherited DoFill, and returns the
' DataTable it gets back. Each query sums one stat column of 選手成績 (or two columns added together)
' per group, orders the groups by that sum, and keeps the leader with TOP 1, breaking ties by the
' earlier 試合情報.試合日 and then 終了時間. The methods down to Record_This_Time_Saita_Hihonruida group per
' team name, player name and game; the 1Team methods group per team and game and return both
' sides' team names. Every result carries 記録, 項目, 項目ＩＤ, チーム名１, チーム名２, 試合番号 and 区分, and no method
' depends on another having been called first.
Partial Public Class Dao_NewRecord
    Inherits NC.Fx.Data.FxDao

    ''' <summary>
    ''' Returns the player whose summed 三振 in one game is highest among 選手成績 rows with 区分 = 1. The
    ''' methods that follow copy this template and change only the summed column, the label, the
    ''' 項目ＩＤ constant and sometimes the 区分 filter or the HAVING clause.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Sanshin() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            ' In Jet, TOP 1 keeps every row that ties on all ORDER BY values, so two groups with
            ' the same sum, date and end time would both come back.
            .AppendLine("SELECT DISTINCTROW TOP 1")
            ' Jet's Cint yields a 16-bit Integer, so a sum outside -32768..32767 makes the query
            ' fail rather than return a row.
            .AppendLine(" Cint(Sum(選手成績.三振)) AS 記録,   ")
            .AppendLine(" '最多三振数' AS 項目,   ")
            ' The item ID and the output 区分 are literals, so each row from this method carries the
            ' same values regardless of the data.
            .AppendLine(" Cint(208) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            ' The join matches on both 背番号 and チーム番号, so each stat row finds the player of the
            ' same number on its own team. LEFT JOIN keeps stat rows that have no matching player
            ' or team; their names come back Null.
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            ' WHERE filters the input rows on 選手成績.区分 before grouping. The literals 208 and 2 in
            ' GROUP BY give one value per row, so they never split a group.
            .AppendLine(" WHERE (((選手成績.区分)=1)) GROUP BY 208,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            ' 試合日 and 終了時間 must appear in GROUP BY so the aggregate query may use them in ORDER
            ' BY. Each game number has one 試合情報 row here, so they add no extra groups.
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            ' HAVING drops groups whose sum is 0, so a game set with no strikeouts yields an empty
            ' table instead of a zero record.
            .AppendLine(" HAVING (((Sum(選手成績.三振))>0))")
            ' Example: sums 12, 12 and 9, with the two 12s on different dates, give the 12 from
            ' the earlier date. On the same date, the earlier 終了時間 wins.
            .AppendLine(" ORDER BY Sum(選手成績.三振) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        ' The caller receives whatever DoFill produces for the SQL text.
        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Same shape as the 三振 query, summing 残塁 under ID 210 with 区分 = 1 rows and a positive-sum
    ''' HAVING.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Zanrui() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.残塁)) AS 記録,   ")
            .AppendLine(" '最多残塁数' AS 項目,   ")
            .AppendLine(" Cint(210) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1)) GROUP BY 210,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            .AppendLine(" HAVING (((Sum(選手成績.残塁))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.残塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' Same template, summing 補殺 under ID 214 and keeping only positive totals.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Hosatsu() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.補殺)) AS 記録,   ")
            .AppendLine(" '最多補殺数' AS 項目,   ")
            .AppendLine(" Cint(214) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1)) GROUP BY 214,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            .AppendLine(" HAVING (((Sum(選手成績.補殺))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.補殺) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' Same template, summing 刺殺 under ID 215 and keeping only positive totals.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Shisatsu() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.刺殺)) AS 記録,   ")
            .AppendLine(" '最多刺殺数' AS 項目,   ")
            .AppendLine(" Cint(215) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=1)) GROUP BY 215,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            .AppendLine(" HAVING (((Sum(選手成績.刺殺))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.刺殺) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' Same template, summing 失策 under ID 216. Here WHERE and GROUP BY sit on separate lines.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Shissaku() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.失策)) AS 記録,   ")
            .AppendLine(" '最多失策数' AS 項目,   ")
            .AppendLine(" Cint(216) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            ' AppendLine ends each fragment with a line break, which separates SQL keywords even
            ' where a fragment has no trailing space.
            .AppendLine(" WHERE (((選手成績.区分)=1)) ")
            .AppendLine(" GROUP BY 216,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            .AppendLine(" HAVING (((Sum(選手成績.失策))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.失策) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")

        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' The only ascending query: it returns the lowest summed 安打 among 区分 = 2 rows that pass a
    ''' three-branch filter on 補殺, the side and the last character of 試合情報.後７.
    ''' </summary>
    Friend Function Record_This_Time_Saisho_HiAnda() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.安打)) AS 記録,   ")
            .AppendLine(" '最少被安打' AS 項目,   ")
            .AppendLine(" Cint(220) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            ' Branch one keeps rows whose 補殺 exceeds 6 when the stat row's team is the 後攻 team.
            ' The next branch applies the same 補殺 limit to the 先攻 team together with a test on 後７.
            .AppendLine(" WHERE (((選手成績.区分)=2) ")
            .AppendLine("   AND ((選手成績.補殺)>6) ")
            .AppendLine("   AND ((選手成績.チーム番号)=[試合情報].[後攻チーム番号])) OR (((選手成績.区分)=2) ")
            .AppendLine("   AND ((選手成績.補殺)>6) ")
            .AppendLine("   AND ((選手成績.チーム番号)=[試合情報].[先攻チーム番号]) ")
            .AppendLine("   AND ((Right([試合情報].[後７],1))<>'x' Or (Right([試合情報].[後７],1))<>'X')) OR (((選手成績.区分)=2) ")
            ' Branch three lowers the limit for the 先攻 team to more than 5 when 後７ ends in x or X.
            ' A row with 補殺 = 6 passes only through this branch. The test is per 選手成績 row, before
            ' any summing.
            .AppendLine("   AND ((選手成績.補殺)>5) ")
            .AppendLine("   AND ((選手成績.チーム番号)=[試合情報].[先攻チーム番号]) ")
            .AppendLine("   AND ((Right([試合情報].[後７],1))='x' Or (Right([試合情報].[後７],1))='X')) GROUP BY 220,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' Ascending order with no HAVING, so a group whose summed 安打 is 0 wins over any
            ' positive sum. Ties again fall to the earlier date and end time.
            .AppendLine(" ORDER BY Sum(選手成績.安打),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Highest summed 安打 over 区分 = 2 rows. There is no HAVING here, so when any such rows exist, a
    ''' top group with a sum of 0 is still returned.
    ''' </summary>
    Friend Function Record_This_Time_Saita_HiAnda() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.安打)) AS 記録,   ")
            .AppendLine(" '最多被安打' AS 項目,   ")
            .AppendLine(" Cint(221) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=2)) GROUP BY 221,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.安打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Sums the 得点 column of 区分 = 2 rows under the label 最多失点, ID 222, with no HAVING, so a top sum
    ''' of 0 is returned as a row.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Shitten() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.得点)) AS 記録,   ")
            .AppendLine(" '最多失点' AS 項目,   ")
            .AppendLine(" Cint(222) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=2)) GROUP BY 222,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.得点) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Sums the 打点 column of 区分 = 2 rows under the label 最多自責点, ID 223. Like the query above, it
    ''' has no HAVING filter.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Jisekiten() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.打点)) AS 記録,   ")
            .AppendLine(" '最多自責点' AS 項目,   ")
            .AppendLine(" Cint(223) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=2)) GROUP BY 223,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.打点) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Totals 四球 and 死球 separately and adds the two sums, for 区分 = 2 rows under ID 224.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Yoshishikyu() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum([選手成績].[四球])+Sum([選手成績].[死球])) AS 記録,   ")
            .AppendLine(" '最多与四死球' AS 項目,   ")
            .AppendLine(" Cint(224) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=2)) GROUP BY 224,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            ' Jet cannot refer to the alias 記録 in HAVING or ORDER BY, so the full two-sum
            ' expression is repeated in each.
            .AppendLine(" HAVING (((Sum([選手成績].[四球])+Sum([選手成績].[死球]))>0))")
            .AppendLine(" ORDER BY Sum([選手成績].[四球])+Sum([選手成績].[死球]) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Highest summed 本塁打 for 区分 = 2 rows under ID 226. Only positive totals survive HAVING.
    ''' </summary>
    Friend Function Record_This_Time_Saita_Hihonruida() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.本塁打)) AS 記録,   ")
            .AppendLine(" '最多被本塁打' AS 項目,   ")
            .AppendLine(" Cint(226) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))GROUP BY 226,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間 ")
            .AppendLine(" HAVING (((Sum(選手成績.本塁打))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.本塁打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' Team-level variant: sums 打席数 over all 区分 = 1 rows of one team in one game. The output 区分 is
    ''' 3, and both team names are returned.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Dasekisu() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.打席数)) AS 記録,   ")
            ' Example: if the row's チーム番号 equals 先攻チーム番号, チーム名１ is the 先攻 name and チーム名２ the 後攻
            ' name. Any other number, including a Null comparison when 試合情報 is missing, takes the
            ' swapped branch.
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多打席数' AS 項目,   ")
            .AppendLine(" Cint(301) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            ' チーム is joined twice, once on the 先攻 number and once as チーム_1 on the 後攻 number, so
            ' both names are available to the IIf expressions.
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY ")
            ' Jet cannot group by a select alias, so each IIf is repeated verbatim. The two copies
            ' must stay identical to the select list.
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 301,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            ' Grouping by 選手成績.チーム番号 keeps the two sides of a game in separate groups, so each
            ' side's players are summed together.
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.打席数) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")

        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' Same team-level shape, summing 打数 under ID 302 with no HAVING, so a zero top total is still
    ''' returned.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Dasuu() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.打数)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号], [チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号], [チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多打数' AS 項目,   ")
            .AppendLine(" Cint(302) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 302,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.打数) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)
    End Function

    ''' <summary>
    ''' Team-level sum of 犠牲打バント plus 犠牲打フライ under ID 306, keeping only positive totals.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Gida() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            ' The leading empty AppendLine adds only a line break before SELECT, which the SQL
            ' text tolerates.
            .AppendLine("")
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多犠打数' AS 項目,   ")
            .AppendLine(" Cint(306) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 306,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            ' HAVING repeats the two-sum expression because Jet cannot reference 記録 there. A team
            ' with no sacrifices in a game is dropped.
            .AppendLine(" HAVING (((Sum([選手成績].[犠牲打バント])+Sum([選手成績].[犠牲打フライ]))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return Me.DoFill(sbSql.ToString)

    End Function

    ''' <summary>
    ''' Team-level sum of 四球 plus 死球 for 区分 = 1 rows under ID 307, with positive totals only and the
    ''' same tie-break order.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Shishikyu() As DataTable

        Dim sbSql As New System.Text.StringBuilder

        With sbSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum([選手成績].[四球])+Sum([選手成績].[死球])) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多四死数' AS 項目,   ")
            .AppendLine(" Cint(307) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            ' No leading space is needed here, because the previous AppendLine already ended its
            ' line.
            .AppendLine("GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 307,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            .AppendLine(" HAVING (((Sum([選手成績].[四球])+Sum([選手成績].[死球]))>0))")
            .AppendLine(" ORDER BY Sum([選手成績].[四球])+Sum([選手成績].[死球]) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return Me.DoFill(sbSql.ToString)

    End Function

End Class
