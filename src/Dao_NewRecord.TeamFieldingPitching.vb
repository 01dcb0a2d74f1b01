' Builds one-row record queries for the 新記録 tables in Access/Jet SQL (IIf, Cint, DISTINCTROW).
' Each Friend function assembles its SQL in a StringBuilder and returns the DataTable that the
' inherited DoFill produces from it. Apart from Record_This_Time_Saita_1Team_Enchou_Tokyusu, which
' ranks players, every query sums one 選手成績 column per game and per team. It names that team and
' its opponent through two aliases of チーム, sorts by the sum and then by 試合日 and 終了時間, and keeps
' the top row. The functions take no parameters and share no state, so they can be called in any
' order. Every result carries the columns 記録, チーム名１, チーム名２, 項目, 項目ＩＤ, 試合番号 and 区分, with 項目, 項目ＩＤ
' and 区分 fixed per query.
Imports NC.Fx.Data
Imports System.Text


''' <summary>
''' 新記録メーカーのDao
''' </summary>
Partial Public Class Dao_NewRecord
    Inherits NC.Fx.Data.FxDao
    ''' <summary>
    ''' Returns the highest per-team 三振 total in one game among 選手成績 rows with 区分 = 1. The output
    ''' column 区分 is the constant 3 and does not come from this filter. The methods below repeat
    ''' this query and change only the summed column, labels, 項目ＩＤ, filter and sort direction, so a
    ''' change to the joins or grouping here usually has to be repeated in each of them.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Sanshin() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            ' Sum skips Null cells within a group, so player rows of 2, Null and 1 strikeouts give
            ' a 記録 of 3.
            .AppendLine(" Cint(Sum(選手成績.三振)) AS 記録,   ")
            ' Names the team whose rows are summed. A 選手成績.チーム番号 equal to 先攻チーム番号 takes チーム
            ' (joined on 先攻), and any other number takes チーム_1 (joined on 後攻). With 先攻 5 and 後攻 7,
            ' the team-7 group gets チーム名１ = team 7's name.
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            ' Mirror of チーム名１, so it yields the opponent's name (team 5 in the example above).
            ' Both IIf expressions are repeated verbatim in GROUP BY because they are not
            ' aggregated.
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多三振数' AS 項目,   ")
            .AppendLine(" Cint(308) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            ' The LEFT JOINs keep a 選手成績 row even when its 試合番号 has no 試合情報 row. Such a group gets
            ' Null for both team names and for 試合日 and 終了時間.
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 308,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            ' 試合日 and 終了時間 are grouped so that ORDER BY may use them in this aggregate query. As
            ' long as 試合番号 identifies one 試合情報 row, they do not split a game's group.
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            ' Grouping on the raw team number keeps the two sides of one game apart, even when
            ' both teams carry the same name.
            .AppendLine(" 選手成績.チーム番号 ")
            ' Drops groups whose total is 0 or Null. When no game has a strikeout, the DataTable
            ' comes back empty rather than holding a 0 record.
            .AppendLine(" HAVING (((Sum(選手成績.三振))>0))")
            ' Largest total first, then earliest 試合日 and 終了時間. Jet's TOP 1 returns every row that
            ' ties on all ORDER BY values, so two games with equal totals, date and end time both
            ' come back.
            .AppendLine(" ORDER BY Sum(選手成績.三振) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        ' DoFill runs the finished SQL text, and its DataTable is returned to the caller as is.
        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Same shape as the 三振 query, summing 残塁 with 項目ＩＤ 310. A team total of 5 in game 12 beats a
    ''' total of 4 in game 9, and only totals above 0 qualify.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Zanrui() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.残塁)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多残塁数' AS 項目,   ")
            .AppendLine(" Cint(310) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY ")
            .AppendLine("IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 310,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            .AppendLine(" HAVING (((Sum(選手成績.残塁))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.残塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Largest per-team 補殺 total for 区分 = 1 rows, tagged 項目ＩＤ 314. The HAVING clause again removes
    ''' zero totals.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Hosatsu() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.補殺)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多補殺数' AS 項目,   ")
            .AppendLine(" Cint(314) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 314,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            .AppendLine(" HAVING (((Sum(選手成績.補殺))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.補殺) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Largest per-team 刺殺 total for 区分 = 1 rows, tagged 項目ＩＤ 315, with the same join, grouping and
    ''' tie order as the 三振 query.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Shisatsu() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.刺殺)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多刺殺数' AS 項目,   ")
            .AppendLine(" Cint(315) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 315,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            .AppendLine(" HAVING (((Sum(選手成績.刺殺))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.刺殺) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Largest per-team 失策 total, 項目ＩＤ 316. If no team has an error in any game, HAVING leaves
    ''' nothing and the DataTable is empty.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Shissaku() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine("  Cint(Sum(選手成績.失策)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多失策数' AS 項目,   ")
            .AppendLine(" Cint(316) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY ")
            .AppendLine("IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 316,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            .AppendLine(" HAVING (((Sum(選手成績.失策))>0))")
            .AppendLine(" ORDER BY Sum(選手成績.失策) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Reads 区分 = 2 rows and sorts ascending with no HAVING, so the smallest 盗塁 total wins and 0 is
    ''' a valid record. For totals of 0, 3 and 5, the 0 row is returned, with the earliest game
    ''' first on a tie.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saisho_Tokyusu() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.盗塁)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最少投球数' AS 項目,   ")
            .AppendLine(" Cint(317) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 317,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            ' In ascending order a Null total (every cell Null in the group) comes ahead of any
            ' number, since Jet sorts Null first.
            .AppendLine(" ORDER BY Sum(選手成績.盗塁),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Largest 盗塁 total among 区分 = 2 rows, limited by the 先８ test below. There is no HAVING, so a
    ''' total of 0 can still be returned when nothing larger exists.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Tokyusu() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.盗塁)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多投球数' AS 項目,   ")
            .AppendLine(" Cint(318) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            ' The parenthesis left open here is closed at the end of the next appended line, so
            ' the two AND-ed conditions must be edited as a pair.
            .AppendLine(" WHERE (((選手成績.区分)=2) ")
            ' A game whose 先８ is Null or zero-length passes.
            .AppendLine("   AND ((試合情報.先８ Is Null) OR (LEN((試合情報.先８)) =0)))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 318,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.盗塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Unlike its neighbours, this ranks players rather than teams. Rows are grouped per team name,
    ''' player name and game, with the team in チーム名１, the player in チーム名２, 区分 2 and 項目ＩＤ 219.
    ''' </summary>
    Friend Function Record_This_Time_Saita_1Team_Enchou_Tokyusu() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.盗塁)) AS 記録,   ")
            .AppendLine(" '最多延長投球数' AS 項目,   ")
            .AppendLine(" Cint(219) AS 項目ＩＤ,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" 選手.選手名 AS チーム名２,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(2) AS 区分")
            ' The player is matched on both 背番号 and チーム番号, so the same 背番号 on two teams resolves
            ' to different players. Rows with no 選手 match keep a Null 選手名 and fall into one group
            ' per team and game.
            .AppendLine("  FROM ((選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("   AND (選手成績.チーム番号 = 選手.チーム番号)) LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号) LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号")
            .AppendLine(" WHERE (((選手成績.区分)=2) ")
            ' Only Is Not Null is tested here. A game whose 先８ is zero-length therefore passes
            ' this filter as well as the Null-or-empty filter in
            ' Record_This_Time_1Team_Saita_Tokyusu.
            .AppendLine("   AND ((試合情報.先８) Is Not Null))")
            ' The constants 219 and 2 do not split groups. 試合日 and 終了時間 are grouped only so that
            ' ORDER BY can use them.
            .AppendLine(" GROUP BY 219,   ")
            .AppendLine(" チーム.チーム名,   ")
            .AppendLine(" 選手.選手名,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 2,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.盗塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Smallest team 安打 total among 区分 = 2 rows, 項目ＩＤ 320. There is no HAVING, so a game total of 0
    ''' is kept and beats any positive total.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saisho_HiAnda() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.安打)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最少被安打' AS 項目,   ")
            .AppendLine(" Cint(320) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 320,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.安打),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Same query as the previous one, with 項目ＩＤ 321 and a descending sort, so the largest 安打 total
    ''' in one game is returned.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_HiAnda() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.安打)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多被安打' AS 項目,   ")
            .AppendLine(" Cint(321) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 321,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.安打) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Sums 得点 of 区分 = 2 rows per team and game and keeps the largest, tagged 項目ＩＤ 322. Totals of 0
    ''' are not filtered out.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Shitten() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.得点)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多失点' AS 項目,   ")
            .AppendLine(" Cint(322) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 322,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.得点) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' Sums 打点 of 区分 = 2 rows per team and game and keeps the largest, tagged 項目ＩＤ 323, with ties
    ''' going to the earliest 試合日 and 終了時間.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Jisekiten() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.打点)) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多自責点' AS 項目,   ")
            .AppendLine(" Cint(323) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 323,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号")
            .AppendLine(" ORDER BY Sum(選手成績.打点) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function
    ''' <summary>
    ''' The record adds two group sums. For one team in one game with 四球 totalling 3 and 死球
    ''' totalling 1, 記録 is 4.
    ''' </summary>
    Friend Function Record_This_Time_1Team_Saita_Yoshishikyu() As DataTable
        Dim strSql As New StringBuilder
        With strSql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            ' If either column is Null on every row of a group, its Sum is Null, and Null plus a
            ' number is Null, so that group's 記録 is Null.
            .AppendLine(" Cint(Sum([選手成績].[四球])+Sum([選手成績].[死球])) AS 記録,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２,   ")
            .AppendLine(" '最多与四死球' AS 項目,   ")
            .AppendLine(" Cint(324) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(3) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]),   ")
            .AppendLine(" IIf([選手成績].[チーム番号]=[試合情報].[先攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]),   ")
            .AppendLine(" 324,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 3,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間,   ")
            .AppendLine(" 選手成績.チーム番号 ")
            ' This expression must be kept in step with the 記録 expression and the ORDER BY. A Null
            ' total fails the > 0 test, so such a group is dropped.
            .AppendLine(" HAVING (((Sum([選手成績].[四球])+Sum([選手成績].[死球]))>0))")
            .AppendLine(" ORDER BY Sum([選手成績].[四球])+Sum([選手成績].[死球]) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With

        Return DoFill(strSql.ToString)
    End Function

End Class
