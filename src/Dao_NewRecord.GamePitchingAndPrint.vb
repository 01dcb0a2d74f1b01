' Builds Access-style SQL text with a StringBuilder and hands it to the base class's DoFill,
' returning the resulting DataTable. One group of queries sums per-game figures from 選手成績, joined
' to 試合情報 and twice to チーム for the 先攻 and 後攻 team names. Each of these picks the single most
' extreme game and tags it with a literal 項目, a constant 項目ＩＤ and 区分 4, so every result has the
' same column shape. A second group reads Ｔ記録今回 or Ｔ記録新 for printing, choosing the table by
' whether a string flag equals "1". The methods keep no state of their own and can be called in
' any order.
Imports NC.Fx.Data
Partial Public Class Dao_NewRecord
    Inherits FxDao

    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最小盗塁数]復活削除
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saisho_Tokyusu() As DataTable
        ' Finds the game with the lowest stolen-base total among 区分 = 2 rows by summing 盗塁 per
        ' game. For example, if game A sums to 0 and game B to 3, A is returned; if both sum to 0,
        ' the earlier 試合日 wins, then the earlier 終了時間.
        Dim sql As New Text.StringBuilder
        With sql
            ' Access's TOP keeps every row tied on all ORDER BY keys, so more than one row comes
            ' back only when sum, date and end time are all equal.
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.盗塁)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最少投球数' AS 項目,   ")
            .AppendLine(" Cint(417) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            ' LEFT JOINs keep player rows that have no matching game or team, which then carry
            ' null names. チーム is joined twice under an alias so that both team names sit in one
            ' row.
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            ' 試合日 and 終了時間 are grouped because an aggregate query can only sort on grouped or
            ' aggregated fields. The constants 417 and 4 do not split any group, so each game
            ' still yields one row.
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 417,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' Ascending order puts the smallest sum first. Without the date and time keys, the
            ' choice between tied games would be arbitrary.
            .AppendLine(" ORDER BY Sum(選手成績.盗塁),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最多盗塁数]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saita_Tokyusu() As DataTable
        ' Same shape as the minimum query, but it sorts the 盗塁 sum descending to take the largest.
        ' It also only considers games whose 試合情報.先８ is null.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.盗塁)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多投球数' AS 項目,   ")
            .AppendLine(" Cint(418) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2) ")
            ' The 先８ null test here and the Is Not Null test in
            ' Record_This_Time_Saita_2Team_Enchou_Tokyusu split the games into two disjoint sets,
            ' so a game is only a candidate in one of the two queries.
            .AppendLine("   AND ((試合情報.先８) Is Null))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 418,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.盗塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [大会新記録表] [今大会() 条件チェック内で設定する] 必須
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks>
    ''' </remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_Saita_2Team_Enchou_Tokyusu() As DataTable
        ' Counterpart of Record_This_Time_2Team_Saita_Tokyusu restricted to games where 先８ holds a
        ' value. It reports the largest per-game 盗塁 sum with 項目ＩＤ 419.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.盗塁)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多延長投球数' AS 項目,   ")
            .AppendLine(" Cint(419) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2) ")
            ' Only games with a non-null 先８ are considered here.
            .AppendLine("   AND ((試合情報.先８) Is Not Null))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 419,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.盗塁) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")

        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最少被安打]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saisho_HiAnda() As DataTable
        ' Sums 安打 over 区分 = 2 rows per game and returns the game with the smallest total, tagged
        ' 項目ＩＤ 420. Ties are broken by earliest date, then end time.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.安打)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最少被安打' AS 項目,   ")
            .AppendLine(" Cint(420) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 420,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.安打),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最多自責点]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saita_Jisekiten() As DataTable
        ' Sums the 打点 column of 区分 = 2 rows per game and returns the largest total under the label
        ' 最多自責点 and 項目ＩＤ 423. Apart from the label and ID, this is the same computation as
        ' Record_This_Time_2Team_Saita_Daten with 区分 2 instead of 1.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(Sum(選手成績.打点)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多自責点' AS 項目,   ")
            .AppendLine(" Cint(423) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=2))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 423,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.打点) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最低守備率]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saitei_Syubiritsu() As DataTable
        ' Computes a per-game fielding rate from 区分 = 1 rows and returns the game with the lowest
        ' rate. The value goes in 記録率, while 記録 is fixed at 0.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(0) AS 記録,")    '　非表示
            ' The rate is (補殺 + 刺殺) / (補殺 + 刺殺 + 失策). For example, 10 補殺, 24 刺殺 and 2 失策 give 34 /
            ' 36 ≈ 0.944. When all three sums are 0, the IIf yields 0 instead of dividing by zero.
            .AppendLine(" Cdbl(IIf(Sum([選手成績].[補殺])=0 And Sum([選手成績].[刺殺])=0 And Sum([選手成績].[失策])=0,0,(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺]))/(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺])+Sum([選手成績].[失策])))) AS 記録率,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最低守備率' AS 項目,   ")
            .AppendLine(" Cint(428) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine(" FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            ' This query filters on 区分 = 1, whereas the stolen-base, hit and
            ' Record_This_Time_2Team_Saita_Jisekiten queries use 区分 = 2.
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 428,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY ")
            ' Keep this expression identical to the 記録率 expression so the sort key matches the
            ' reported rate. Because the sort is ascending and a game with no chances at all
            ' scores 0, such a game sorts first.
            .AppendLine(" IIf(Sum([選手成績].[補殺])=0 And Sum([選手成績].[刺殺])=0 And Sum([選手成績].[失策])=0,0,(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺]))/(Sum([選手成績].[補殺])+Sum([選手成績].[刺殺])+Sum([選手成績].[失策]))),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最高打撃率]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saikou_Dagekiritsu() As DataTable
        ' Computes a per-game batting rate as 安打 / 打数 from 区分 = 1 rows and returns the highest,
        ' tagged 項目ＩＤ 429. 記録 is fixed at 0 and the rate goes in 記録率.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(0) AS 記録,")
            ' For example, 9 hits in 30 at-bats gives 0.300. When the 打数 sum is 0, the IIf yields
            ' 0 instead of dividing by zero.
            .AppendLine(" Cdbl(IIf(Sum([選手成績].[打数])=0,0,Sum([選手成績].[安打])/Sum([選手成績].[打数]))) AS 記録率,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最高打撃率' AS 項目,   ")
            .AppendLine(" Cint(429) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 429,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' Sorts descending on the same expression, so the highest rate comes first, with ties
            ' going to the earliest date and end time.
            .AppendLine(" ORDER BY IIf(Sum([選手成績].[打数])=0,0,Sum([選手成績].[安打])/Sum([選手成績].[打数])) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最多打点数]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saita_Daten() As DataTable
        ' Sums 打点 over 区分 = 1 rows per game and returns the largest total, tagged 項目ＩＤ 405.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1 ")
            .AppendLine(" Cint(Sum(選手成績.打点)) AS 記録,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最多打点数' AS 項目,   ")
            .AppendLine(" Cint(405) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 405,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            .AppendLine(" ORDER BY Sum(選手成績.打点) DESC ,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")

        End With
        Return MyBase.DoFill(sql.ToString)
    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     [２チーム間で周最低打撃率]復活新設
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Record_This_Time_2Team_Saitei_Dagekiritsu() As DataTable
        ' Same rate as Record_This_Time_2Team_Saikou_Dagekiritsu but sorted ascending, so it
        ' returns the lowest batting rate, tagged 項目ＩＤ 430.
        Dim sql As New Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW TOP 1")
            .AppendLine(" Cint(0) AS 記録,")
            .AppendLine(" Cdbl(IIf(Sum([選手成績].[打数])=0,0,Sum([選手成績].[安打])/Sum([選手成績].[打数]))) AS 記録率,   ")
            .AppendLine(" チーム.チーム名 AS チーム名１,   ")
            .AppendLine(" チーム_1.チーム名 AS チーム名２,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示 AS 後合計,   ")
            .AppendLine(" '最低打撃率' AS 項目,   ")
            .AppendLine(" Cint(430) AS 項目ＩＤ,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" Cint(4) AS 区分")
            .AppendLine("  FROM ((選手成績 LEFT JOIN 試合情報 ON 選手成績.試合番号 = 試合情報.試合番号) LEFT JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) LEFT JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine(" WHERE (((選手成績.区分)=1))")
            .AppendLine(" GROUP BY チーム.チーム名,   ")
            .AppendLine(" チーム_1.チーム名,   ")
            .AppendLine(" 試合情報.先合計,   ")
            .AppendLine(" 試合情報.後合計表示,   ")
            .AppendLine(" 430,   ")
            .AppendLine(" 選手成績.試合番号,   ")
            .AppendLine(" 4,   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
            ' Ascending on the guarded rate means a game whose 打数 sum is 0 scores 0 and sorts
            ' ahead of any game with at-bats.
            .AppendLine(" ORDER BY IIf(Sum([選手成績].[打数])=0,0,Sum([選手成績].[安打])/Sum([選手成績].[打数])),   ")
            .AppendLine(" 試合情報.試合日,   ")
            .AppendLine(" 試合情報.終了時間")
        End With
        Return MyBase.DoFill(sql.ToString)
    End Function

    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     Teams記録[印刷処理] [新記録表]
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Get_Print_NewRecord_All(ByVal Rekordkbn As String) As DataTable

        ' Returns one header row per distinct 区分 and 年度 pair in the chosen record table for the
        ' printed report. TAIKAIMEI is a single space, and TITLE is a literal picked by the same
        ' flag that picks the table.
        Dim sql As New Text.StringBuilder
        With sql

            .AppendLine(" SELECT DISTINCTROW")
            .AppendLine(" Cint(区分) AS KUBUN ")
            .AppendLine(",年度 AS NENDO ")
            .AppendLine(",' ' AS TAIKAIMEI ")
            ' Only the exact string "1" selects the current-tournament title and table. Any other
            ' value, including empty, selects the new-record table.
            If Rekordkbn = "1" Then
                .AppendLine(" ,'今大会の記録' AS TITLE ")
            Else
                .AppendLine(" ,'新記録表' AS TITLE ")

            End If
            .AppendLine(" FROM ")
            If Rekordkbn = "1" Then
                .AppendLine(" Ｔ記録今回 ")
            Else
                .AppendLine(" Ｔ記録新 ")

            End If


            .AppendLine(" WHERE ")
            ' Drops rows whose 区分 is blank or only spaces. A null 区分 is also dropped, because
            ' LEN(TRIM(Null)) is null and the comparison is not true.
            .AppendLine(" LEN(TRIM(区分))<>0 ")
            ' Grouping on both 区分 and 年度 means one output row per combination, so a 区分 recorded in
            ' two years appears twice.
            .AppendLine(" GROUP BY ")
            .AppendLine(" 区分 ")
            .AppendLine(",年度 ")


        End With
        Return MyBase.DoFill(sql.ToString)

    End Function

    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     NEWRECORD[印刷処理] [新記録表]
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Get_Print_Newrecord_NENDO(ByVal syoriKbn As String) As DataTable

        ' Lists the years present in Ｔ記録今回 (flag "1") or Ｔ記録新 (any other value), one row per year,
        ' in ascending order.
        Dim sql As New Text.StringBuilder
        With sql

            .AppendLine(" SELECT DISTINCTROW")
            .AppendLine(" NENDO ")
            .AppendLine(" FROM ")
            .AppendLine(" ( ")
            .AppendLine(" SELECT DISTINCTROW")
            ' Each inner group holds a single 年度, so MIN here and MAX below both return that same
            ' year. The UNION ALL therefore lists every year twice.
            .AppendLine(" MIN(年度) AS NENDO")
            .AppendLine(" FROM ")
            If syoriKbn = "1" Then
                .AppendLine(" Ｔ記録今回 ")
            Else
                .AppendLine(" Ｔ記録新 ")

            End If

            .AppendLine(" GROUP BY ")
            .AppendLine(" 年度 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT DISTINCTROW")
            .AppendLine(" MAX(年度) AS NENDO")
            .AppendLine(" FROM ")
            If syoriKbn = "1" Then
                .AppendLine(" Ｔ記録今回 ")
            Else
                .AppendLine(" Ｔ記録新 ")

            End If

            .AppendLine(" GROUP BY ")
            .AppendLine(" 年度 ")
            .AppendLine(" ) ")
            ' The outer GROUP BY folds the duplicated years back into one row each. An empty
            ' source table gives an empty result.
            .AppendLine(" GROUP BY ")
            .AppendLine(" NENDO ")
            .AppendLine(" ORDER BY ")
            .AppendLine(" NENDO ")

        End With
        Return MyBase.DoFill(sql.ToString)

    End Function
    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     Teams記録[印刷処理] [新記録表]
    ''' </summary>
    ''' <returns>[_DataTable]</returns>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------------------
    Friend Function Get_Print_NewRecord(ByVal itemID As Integer, KoumokuID As Integer, ByVal Rekordkbn As String) As DataTable

        ' Returns every row of the chosen record table whose 項目ＩＤ equals itemID, renamed to the
        ' column names the print layout reads. No ORDER BY is given, so row order is whatever the
        ' database returns.
        Dim sql As New Text.StringBuilder
        With sql

            .AppendLine(" SELECT ")
            .AppendLine(" Cint(区分) AS KUBUN ")
            .AppendLine(",年度       AS NENDO ")
            .AppendLine(",''         AS TAIKAIMEI ")
            .AppendLine(",項目       AS KOUMOKU")
            .AppendLine(",Cint(項目ＩＤ)   AS KOUMOKU_ID")
            ' KoumokuID is concatenated into the SQL as a literal and echoed back in every row as
            ' KOUMOKU_KUBUN. Being an Integer, it needs no quoting.
            .AppendLine(",Cint(" & KoumokuID & ") AS KOUMOKU_KUBUN")

            ' Null 試合番号, 記録 and 記録率 become 0 or 0.0 so the Cint and Cdbl conversions always
            ' receive a number.
            .AppendLine(",Cint(IIF(ISNULL([試合番号])=YES,0,試合番号))     AS SHIAI_BANGO ")
            .AppendLine(",Cint(IIF(ISNULL([記録])=YES,0,記録))             AS KIROKU ")
            .AppendLine(",Cdbl(IIF(ISNULL([記録率])=YES,0.0,記録率))       AS KIROKURITU ")
            ' A null 時間 becomes an empty string; otherwise the time is formatted as hours and
            ' minutes, such as a stored 13:05:00 printing as "13:05".
            .AppendLine(",IIF (ISNULL([時間])=YES,Cstr(''),Cstr(FORMAT(時間, 'hh:mm')))      AS JIKAN")

            .AppendLine(",チーム名１       AS TEAM_NAME1")
            .AppendLine(",チーム名２       AS TEAM_NAME2")

            .AppendLine(",Cint(IIF(ISNULL([先合計])=YES,0,先合計))     AS SAKI_GOUKEI ")
            .AppendLine(",後合計           AS ATO_GOUKEI")
            .AppendLine(",記録表示         AS KIROKU_HYOJI")
            .AppendLine(",イニング         AS ININNG")
            .AppendLine(",記録１           AS RECORD_1")
            .AppendLine(",記録２           AS RECORD_2")


            .AppendLine(" FROM ")
            If Rekordkbn = "1" Then
                .AppendLine(" Ｔ記録今回 ")
            Else
                .AppendLine(" Ｔ記録新 ")

            End If
            .AppendLine(" WHERE ")
            ' itemID is matched against the numeric 項目ＩＤ stored by the record queries, such as 417
            ' or 429. An ID with no rows returns an empty table.
            .AppendLine(" 項目ＩＤ = " & itemID)

        End With
        Return MyBase.DoFill(sql.ToString)

    End Function

End Class
