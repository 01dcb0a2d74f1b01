' Builds Access-dialect SQL text for a set of single-category game records, passes each statement
' to the inherited DoFill and returns the DataTable it gives back, while one companion statement
' empties Ｔ記録今回 through DoDelete. Every Fill query yields the same named columns (記録, チーム名１,
' チーム名２, 先合計, 後合計, 項目, 項目ＩＤ, 試合番号, 区分), with 項目ＩＤ fixed at a value from 100 to 108 and 区分 fixed at
' 1, though column order differs and some queries add extra columns. Team names come from joining
' チーム twice, on 先攻チーム番号 and, as チーム_1, on 後攻チーム番号. Each method takes no parameters, works only on
' a local StringBuilder, and can be called in any order.
Option Strict Off
Option Explicit On

Imports NC.Fx.Data

Partial Public Class Dao_NewRecord
	Inherits FxDao

#Region "Constructors"

	''' <summary>
	''' Each constructor forwards its argument unchanged to the matching FxDao constructor; only
	''' what the base receives differs: nothing, an FxTransaction, or a connection definition name.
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

#Region "Delete"

	''' <summary>
	''' Empties the whole Ｔ記録今回 table with no WHERE clause and returns the Integer that DoDelete
	''' gives back unchanged.
	''' </summary>
	Friend Function Delete_Record_This_time() As Integer

		Dim sb As New Text.StringBuilder()
		With sb
			.AppendLine(" DELETE FROM Ｔ記録今回")
		End With

		' OptimisticLockType.None is passed because the statement removes every row rather than
		' one versioned record.
		Return DoDelete(sb.ToString, OptimisticLockType.None)
	End Function

#End Region

#Region "Fill"

	''' <summary>
	''' Returns the game or games whose 試合時間 equals the smallest qualifying 試合時間, labelled with 項目ＩＤ
	''' 100.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saitan_Shiai_Jikan() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
			.AppendLine("SELECT")
			.AppendLine("    1                                    AS 区分")
			.AppendLine(",   100                                  AS 項目ＩＤ")
			.AppendLine(",   '最短試合時間'                       AS 項目")
			' 'h:mm' is for display and drops the leading zero, so 1:05 shows as '1:05'; the
			' filters below use 'hh:mm' so that a zero time always compares as exactly '00:00'.
			.AppendLine(",   FORMAT(試合情報.試合時間, 'h:mm')    AS 記録")
			.AppendLine(",   試合情報.試合番号")
			.AppendLine(",   チーム.チーム名                      AS チーム名１")
			.AppendLine(",   チーム_1.チーム名                    AS チーム名２")
			.AppendLine(",   試合情報.先合計")
			.AppendLine(",   試合情報.後合計表示                  AS 後合計")
			' This query alone adds an empty イニング column; its other aliases match the sibling
			' queries even though the column order differs.
			.AppendLine(",   ''                                   AS イニング")
			.AppendLine("FROM (試合情報 LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
			.AppendLine("WHERE 試合情報.試合時間 = (SELECT MIN(試合時間) FROM 試合情報 WHERE 試合時間 IS NOT NULL AND FORMAT(試合時間, 'hh:mm') <> '00:00' AND LEN(TRIM(先７)) <> 0 " _
			                & " AND 試合情報.第　回戦 <> '棄権' AND 試合情報.第　回戦 <> '棄　権')")
			' When several games tie on time, the latest 試合日, then the latest 終了時間, comes first.
			.AppendLine("ORDER BY 試合情報.試合日 DESC, 試合情報.終了時間 DESC")
		End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Returns the game or games with the largest qualifying 試合時間 among games that have nothing in
	''' 先８, labelled 項目ＩＤ 101.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saichou_Shiai_Jikan() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
            ' DISTINCTROW drops rows that are exact duplicates across the joined tables.
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    FORMAT(試合情報.試合時間, 'h:mm')    AS 記録")
            .AppendLine(",   チーム.チーム名                      AS チーム名１")
			.AppendLine(",   チーム_1.チーム名                    AS チーム名２")
			.AppendLine(",   '最長試合時間'                       AS 項目")
			.AppendLine(",   101                                  AS 項目ＩＤ")
			.AppendLine(",   試合情報.先合計")
			.AppendLine(",   試合情報.後合計表示                  AS 後合計")
			.AppendLine(",   試合情報.試合番号")
            .AppendLine(",   1                                    AS 区分")
            .AppendLine("FROM (試合情報 LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            ' The ISNULL branch is needed because LEN(TRIM(Null)) = 0 evaluates to Null, so
            ' without it games whose 先８ is Null would not be counted as having no 先８ entry. The
            ' same two 棄権 spellings are excluded as in the minimum query.
            .AppendLine("WHERE 試合情報.試合時間 = (SELECT MAX(試合時間) FROM 試合情報 WHERE 試合時間 IS NOT NULL AND FORMAT(試合時間, 'hh:mm') <> '00:00' AND (LEN(TRIM(試合情報.先８)) = 0 OR ISNULL(TRIM(試合情報.先８)))" _
			            & " AND 試合情報.第　回戦 <> '棄権' AND 試合情報.第　回戦 <> '棄　権')")
			.AppendLine("ORDER BY 試合情報.試合日 DESC, 試合情報.終了時間 DESC")
		End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Returns the game or games with the largest 試合時間 among games that do have a 先８ entry,
	''' labelled 項目ＩＤ 102.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saichou_Enchou_Jikan() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    FORMAT(試合情報.試合時間, 'h:mm')    AS 記録")
            .AppendLine(",   チーム.チーム名                      AS チーム名１")
            .AppendLine(",   チーム_1.チーム名                    AS チーム名２")
            .AppendLine(",   '最長延長時間'                       AS 項目")
            .AppendLine(",   102                                  AS 項目ＩＤ")
            .AppendLine(",   試合情報.先合計")
            .AppendLine(",   試合情報.後合計表示                  AS 後合計")
            .AppendLine(",   試合情報.試合番号")
            .AppendLine(",   1                                  AS 区分")
            .AppendLine("FROM (試合情報 LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            ' Unlike the two queries above, this one does not exclude 棄権 games, and a Null 先８ is
            ' left out because its LEN comparison yields Null.
            .AppendLine("WHERE 試合情報.試合時間 = (SELECT MAX(試合時間) FROM 試合情報 WHERE 試合時間 IS NOT NULL AND FORMAT(試合時間, 'hh:mm') <> '00:00' AND (LEN(TRIM(試合情報.先８)) <> 0))")
            .AppendLine("ORDER BY 試合情報.試合日 DESC, 試合情報.終了時間 DESC")
        End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Finds the game or games that reached the highest filled 先 inning column, labelled 項目ＩＤ 103,
	''' with the inning number as text in 記録.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saichou_Enchou_Kaisuu() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb

		    .AppendLine("SELECT")
			' The nested IIf checks 先１４ down to 先６ and returns the first non-blank inning number,
			' or 5 if none is filled; for example, 先１０ filled with 先１１ to 先１４ blank gives 10, even
			' if 先９ is blank. A Null column makes the test Null, which IIf treats as false, so the
			' check moves on to the next lower inning.
			.AppendLine("    Cstr(IIf(LEN(TRIM(先１４)) <> 0 , 14 , IIf(LEN(TRIM(先１３)) <> 0 , 13, IIf(LEN(TRIM(先１２)) <> 0 , 12, IIf(LEN(TRIM(先１１)) <> 0 , 11, IIf(LEN(TRIM(先１０)) <> 0 , 10, IIf(LEN(TRIM(先９)) <> 0 , 9, IIf(LEN(TRIM(先８)) <> 0 , 8, IIf(LEN(TRIM(先７)) <> 0 , 7, IIf(LEN(TRIM(先６)) <> 0 , 6, 5)))))))))) AS 記録")
			.AppendLine(",   チーム.チーム名     AS チーム名１")
			.AppendLine(",   チーム_1.チーム名   AS チーム名２")
			.AppendLine(",   '最長延長回数'      AS 項目")
			.AppendLine(",   103                 AS 項目ＩＤ")
			.AppendLine(",   試合情報.先合計     AS 先合計")
			.AppendLine(",   試合情報.後合計表示 AS 後合計")
			.AppendLine(",   試合情報.試合番号   AS 試合番号")
            .AppendLine(",   1                   AS 区分")
			.AppendLine("FROM  (試合情報 LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
			' Requiring a non-blank 先８ means the nested IIf can never fall below 8 for any row
			' that is kept.
			.AppendLine("WHERE 試合情報.試合時間 IS NOT NULL AND FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00' AND LEN(TRIM(試合情報.先８)) <> 0")
			' The outer row's inning number is recomputed here and compared with the subquery
			' maximum; every game that ties that maximum is returned.
			.AppendLine("AND   IIf(LEN(TRIM(先１４)) <> 0 , 14 , IIf(LEN(TRIM(先１３)) <> 0 , 13, IIf(LEN(TRIM(先１２)) <> 0 , 12, IIf(LEN(TRIM(先１１)) <> 0 , 11, IIf(LEN(TRIM(先１０)) <> 0 , 10, IIf(LEN(TRIM(先９)) <> 0 , 9, IIf(LEN(TRIM(先８)) <> 0 , 8, IIf(LEN(TRIM(先７)) <> 0 , 7, IIf(LEN(TRIM(先６)) <> 0 , 6, 5))))))))) =")
            ' The subquery repeats the same filters as the outer WHERE, so the maximum is taken
            ' over the same set of games the outer query can return.
            .AppendLine("      (SELECT Max(Cint(IIf(LEN(TRIM(先１４)) <> 0 , 14 , IIf(LEN(TRIM(先１３)) <> 0 , 13, IIf(LEN(TRIM(先１２)) <> 0 , 12, IIf(LEN(TRIM(先１１)) <> 0 , 11, IIf(LEN(TRIM(先１０)) <> 0 , 10, IIf(LEN(TRIM(先９)) <> 0 , 9, IIf(LEN(TRIM(先８)) <> 0 , 8, IIf(LEN(TRIM(先７)) <> 0 , 7, IIf(LEN(TRIM(先６)) <> 0 , 6, 5)))))))))))")
			.AppendLine("      FROM 試合情報")
            .AppendLine("      WHERE 試合情報.試合時間 IS NOT NULL AND FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00' AND LEN(TRIM(試合情報.先８)) <> 0)")
			.AppendLine("ORDER BY 試合情報.試合日 DESC, 試合情報.終了時間 DESC")
		End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Returns the game or games with the highest combined 安打 total across both teams, labelled
	''' 項目ＩＤ 104, together with each side's own total.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saita_Anda() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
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
            ' The correlated subqueries split the game total by team: rows of 選手成績 for チーム１ give
            ' 記録１ and those for チーム２ give 記録２. For example, 記録 '20' might come with 12 and 8.
            .AppendLine(",   (SELECT Sum(安打) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
            .AppendLine(",   (SELECT Sum(安打) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
			' The derived table sums 安打 over every 選手成績 row with 区分 = 1 for each game, turns the
			' sum into text for 記録, and renames the game number to 試合番号1 so it stays apart from
			' the 試合番号 compared in the correlated subqueries.
			.AppendLine("    (SELECT")
			.AppendLine("         Cstr(SUM(選手成績.安打)) AS 記録")
			.AppendLine("     ,   チーム.チーム名          AS チーム名１")
			.AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
			.AppendLine("     ,   試合情報.先合計          AS 先合計")
			.AppendLine("     ,   試合情報.後合計表示      AS 後合計")
			.AppendLine("     ,   '最多安打試合'           AS 項目")
			.AppendLine("     ,   104                      AS 項目ＩＤ")
			.AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
			.AppendLine("     ,   1                        AS 区分")
			.AppendLine("     ,   チーム.チーム番号        AS チーム１")
			.AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
			.AppendLine("     FROM")
			.AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("     AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            ' Team names, team numbers and the two totals are grouped only because Access requires
            ' every non-aggregated select item to appear in GROUP BY.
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
			' TOP 1 selects the best total, but IN compares by value, so every game with that same
			' total is kept; two games with 20 hits each both appear. The outer query has no ORDER
			' BY, so their row order is not fixed.
			.AppendLine("    記録 IN (SELECT TOP 1")
			.AppendLine("                SUM(選手成績.安打)")
			.AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
			.AppendLine("             WHERE 選手成績.区分 = 1")
			.AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
			.AppendLine("                 選手成績.試合番号")
			.AppendLine("             ,   選手成績.試合日")
			.AppendLine("             ,   試合情報.終了時間")
			' HAVING > 0 means that when every qualifying game has 0 hits, the subquery is empty
			' and no rows are returned.
			.AppendLine("             HAVING")
            .AppendLine("                 SUM(選手成績.安打) > 0")
			.AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.安打) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
		End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Returns the game or games with the lowest combined 安打 total, labelled 項目ＩＤ 105, in the same
	''' layout as the most-hits query.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saisho_Anda() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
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
			.AppendLine(",   (SELECT Sum(安打) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
			.AppendLine(",   (SELECT Sum(安打) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
			.AppendLine("    (SELECT")
			.AppendLine("         Cstr(SUM(選手成績.安打)) AS 記録")
			.AppendLine("     ,   チーム.チーム名          AS チーム名１")
			.AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
			.AppendLine("     ,   試合情報.先合計          AS 先合計")
			.AppendLine("     ,   試合情報.後合計表示      AS 後合計")
            .AppendLine("     ,   '最少安打試合'           AS 項目")
            .AppendLine("     ,   105                      AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
            .AppendLine("     ,   1                        AS 区分")
            .AppendLine("     ,   チーム.チーム番号        AS チーム１")
			.AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
            .AppendLine("     FROM")
			.AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
			.AppendLine("     WHERE 選手成績.区分 = 1")
            ' Only games with a non-blank 先７ are considered, in both the derived table and the TOP
            ' 1 subquery, so the two sets of games stay the same.
            .AppendLine("     AND   LEN(TRIM(試合情報.先７)) <> 0")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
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
            .AppendLine("                 SUM(選手成績.安打)")
			.AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   LEN(TRIM(試合情報.先７)) <> 0")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
			.AppendLine("                 選手成績.試合番号")
			.AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            ' The order is ascending here and there is no HAVING clause, so a game with 0 hits can
            ' be the record.
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.安打)")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Same shape as the most-hits query, but sums 得点 and uses 項目ＩＤ 106; ties on the top total all
	''' appear, and if every game totals 0 there are no rows.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saita_Tokuten() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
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
			.AppendLine(",   (SELECT Sum(得点) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
			.AppendLine(",   (SELECT Sum(得点) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
			.AppendLine("    (SELECT")
			.AppendLine("         Cstr(SUM(選手成績.得点)) AS 記録")
			.AppendLine("     ,   チーム.チーム名          AS チーム名１")
			.AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
			.AppendLine("     ,   試合情報.先合計          AS 先合計")
            .AppendLine("     ,   試合情報.後合計表示      AS 後合計")
            .AppendLine("     ,   '最多得点試合'           AS 項目")
            .AppendLine("     ,   106                      AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
            .AppendLine("     ,   1                        AS 区分")
            .AppendLine("     ,   チーム.チーム番号        AS チーム１")
			.AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
			.AppendLine("     FROM")
			.AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
			.AppendLine("     WHERE 選手成績.区分 = 1")
			.AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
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
            .AppendLine("                SUM(選手成績.得点)")
            .AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            .AppendLine("                 SUM(選手成績.得点) > 0")
			.AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.得点) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Same shape as the most-hits query, but sums 盗塁 and uses 項目ＩＤ 107; games whose top total is 0
	''' yield no rows because of the HAVING clause.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saita_Tourui() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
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
            .AppendLine(",   (SELECT Sum(盗塁) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
            .AppendLine(",   (SELECT Sum(盗塁) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
			.AppendLine("    (SELECT")
			.AppendLine("         Cstr(SUM(選手成績.盗塁)) AS 記録")
			.AppendLine("     ,   チーム.チーム名          AS チーム名１")
			.AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
			.AppendLine("     ,   試合情報.先合計          AS 先合計")
            .AppendLine("     ,   試合情報.後合計表示      AS 後合計")
            .AppendLine("     ,   '最多盗塁試合'           AS 項目")
            .AppendLine("     ,   107                      AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
            .AppendLine("     ,   1                        AS 区分")
            .AppendLine("     ,   チーム.チーム番号        AS チーム１")
            .AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
            .AppendLine("     FROM")
            .AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
			.AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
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
            .AppendLine("                 SUM(選手成績.盗塁)")
            .AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            .AppendLine("                 SUM(選手成績.盗塁) > 0")
			.AppendLine("             ORDER BY")
			.AppendLine("                 Sum(選手成績.盗塁) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

		Return DoFill(sb.ToString())
	End Function

	''' <summary>
	''' Same shape as the most-hits query, using 項目ＩＤ 108 and a total that adds the 犠牲打バント sum to
	''' the 犠牲打フライ sum.
	''' </summary>
	Friend Function Record_This_Time_2Team_Saita_Gida() As DataTable

		Dim sb As New Text.StringBuilder()
		With sb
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
            ' The two sums are added separately, so if either column holds only Nulls for a team
            ' in that game, its Sum is Null and so is the whole total.
            .AppendLine(",   (SELECT Sum(犠牲打バント) + Sum(犠牲打フライ) FROM 選手成績 WHERE チーム番号 = チーム１ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録１")
            .AppendLine(",   (SELECT Sum(犠牲打バント) + Sum(犠牲打フライ) FROM 選手成績 WHERE チーム番号 = チーム２ AND 試合番号 = 試合番号1 AND 区分 = 1) AS 記録２")
            .AppendLine("FROM")
			.AppendLine("    (SELECT")
			' The same rule applies here: a game where either column is Null on every row gets a
			' Null total, fails the HAVING test below, and cannot become the record.
			.AppendLine("         Cstr(Sum(選手成績.犠牲打バント) + Sum(選手成績.犠牲打フライ)) AS 記録")
			.AppendLine("     ,   チーム.チーム名          AS チーム名１")
			.AppendLine("     ,   チーム_1.チーム名        AS チーム名２")
			.AppendLine("     ,   試合情報.先合計          AS 先合計")
            .AppendLine("     ,   試合情報.後合計表示      AS 後合計")
            .AppendLine("     ,   '最多犠打試合'           AS 項目")
            .AppendLine("     ,   108                      AS 項目ＩＤ")
            .AppendLine("     ,   選手成績.試合番号        AS 試合番号1")
            .AppendLine("     ,   1                        AS 区分")
            .AppendLine("     ,   チーム.チーム番号        AS チーム１")
            .AppendLine("     ,   チーム_1.チーム番号      AS チーム２")
            .AppendLine("     FROM")
			.AppendLine("         ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
			.AppendLine("     WHERE 選手成績.区分 = 1")
            .AppendLine("     AND   試合情報.試合時間 IS NOT NULL")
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
            .AppendLine("                Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ)")
            .AppendLine("             FROM 選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine("             WHERE 選手成績.区分 = 1")
            .AppendLine("             AND   試合情報.試合時間 IS NOT NULL")
            .AppendLine("             AND   FORMAT(試合情報.試合時間, 'hh:mm') <> '00:00'")
            .AppendLine("             GROUP BY")
            .AppendLine("                 選手成績.試合番号")
            .AppendLine("             ,   選手成績.試合日")
            .AppendLine("             ,   試合情報.終了時間")
            .AppendLine("             HAVING")
            ' The total expression is written out the same way in HAVING and ORDER BY as in the
            ' select list, so the filter, the ranking and the value compared by IN all agree.
            .AppendLine("                 Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ) > 0")
            .AppendLine("             ORDER BY")
            .AppendLine("                 Sum(選手成績.犠牲打バント)+Sum(選手成績.犠牲打フライ) DESC")
            .AppendLine("             ,   選手成績.試合日 DESC")
            .AppendLine("             ,   試合情報.終了時間 DESC)")
        End With

		Return DoFill(sb.ToString())
	End Function

#End Region

End Class
