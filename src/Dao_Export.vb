' Reads whole tables and derived statistics for reports and Excel output, and resets identity
' columns. Each function builds one SQL statement in a StringBuilder and passes the text to the
' inherited DoFill (returns a DataTable) or DoExecute (returns an Integer). No fields are
' declared, so calls share no state here and may come in any order. Pitcher and batter tables both
' come from 選手成績, split by its 区分 value, and get names from チーム and 選手 through outer joins.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports NC.Fx.Data
Imports NC.Fx.Windows

''' <summary>
''' Data access class built on FxDao; every query runs through the base class with whatever
''' connection or transaction the chosen constructor supplied.
''' </summary>
Public Class Dao_Export
    Inherits NC.Fx.Data.FxDao

#Region "テーブルデータ取得"
    '-----------------
    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Forwards the given FxTransaction to the base constructor.
    ''' </summary>
    Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' Forwards a connection definition name to the base constructor.
    ''' </summary>
    Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub
    ' レポート印刷用関数
    Friend Function FillAll_Taikaimei() As DataTable
        Dim sql As New StringBuilder
        With sql
            ' No ORDER BY, so row order is whatever the database returns; the same holds for the
            ' four Ｔ大会名 tables below.
            .AppendLine("SELECT * FROM 大会名")
        End With

        Return DoFill(sql.ToString)

    End Function
    ' レポート印刷用関数
    Friend Function FillAll_TTaikaimei1() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ大会名１")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TTaikaimei2() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ大会名２")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TTaikaimei3() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ大会名３")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TTaikaimei4() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ大会名４")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT01() As DataTable
        Dim sql As New StringBuilder
        With sql
            ' The ＭＴ and Ｔ記録 queries differ only in table name and sort key; keep the sort so
            ' report rows stay in a stable 情報番号 or 記録番号 order.
            .AppendLine("SELECT * FROM ＭＴ０１")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT02() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM ＭＴ０２")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT03() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM ＭＴ０３")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT04() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM ＭＴ０４")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT1() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine(" SELECT * ")
            .AppendLine(" FROM ")
            .AppendLine(" ＭＴ１")
            .AppendLine("ORDER BY")
            ' ＭＴ１ is the one master table sorted on two keys, so rows sharing a 情報番号 come out
            ' ordered by 情報ＩＤ.
            .AppendLine("    情報番号,情報ＩＤ")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT2() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM ＭＴ２")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT3() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM ＭＴ３")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_MT4() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM ＭＴ４")
            .AppendLine("ORDER BY")
            .AppendLine("    情報番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TKiroku1() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ記録１")
            .AppendLine("ORDER BY")
            .AppendLine("    記録番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TKiroku2() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ記録２")
            .AppendLine("ORDER BY")
            .AppendLine("    記録番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TKiroku3() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ記録３")
            .AppendLine("ORDER BY")
            .AppendLine("    記録番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TKiroku4() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ記録４")
            .AppendLine("ORDER BY")
            .AppendLine("    記録番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_TTodoufuken() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔ都道府県")
            .AppendLine("ORDER BY")
            ' 都県番号 breaks ties when two rows share a 表示順.
            .AppendLine("    表示順")
            .AppendLine("   ,都県番号")
        End With

        Return DoFill(sql.ToString)
    End Function

    ' レポート印刷用関数
    Friend Function FillAll_Tnkaisen() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT * FROM Ｔｎ回戦")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With

        Return DoFill(sql.ToString)
    End Function
#End Region

#Region "ExcelTransfer"
    '-------------MAX選手成績--校ビックリ-------------
    Friend Function ExcelTransfer_Pitcher() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCTROW")
            .AppendLine("  選手成績.左,")
            .AppendLine("  選手.選手名,")
            .AppendLine("  選手成績.背番号,")
            .AppendLine("  チーム.チーム名,")
            .AppendLine("  選手成績.打席数 AS 打者数,")
            .AppendLine("  選手成績.打数 AS 打数,")
            .AppendLine("  選手成績.安打 AS 被安打,")
            .AppendLine("  選手成績.得点 AS 失点,")
            .AppendLine("  選手成績.打点 AS 自責点,")
            .AppendLine("  選手成績.犠牲打 AS 被犠牲打,")
            .AppendLine("  選手成績.四球 AS 与四球,")
            .AppendLine("  選手成績.死球 AS 与死球,")
            .AppendLine("  選手成績.三振 AS 奪三振,")
            .AppendLine("  選手成績.盗塁 AS 投球数,")
            .AppendLine("  選手成績.残塁 AS 不正投球,")
            .AppendLine("  選手成績.打撃妨 AS 打撃妨,")
            .AppendLine("  選手成績.本塁打 AS 被本塁打,")
            .AppendLine("  選手成績.三塁打 AS 勝,")
            .AppendLine("  選手成績.二塁打 AS 負,")
            .AppendLine("  選手成績.補殺 AS 回数,")
            .AppendLine("  選手成績.刺殺 AS ｎ,")
            .AppendLine("  選手成績.失策 AS 暴投,")
            ' 防御率 = 打点 / (補殺 + 刺殺 / 3) * 7, with a null 刺殺 counted as 0. Example: 打点 3, 補殺 6, 刺殺 2
            ' gives 3 / (6 + 0.667) * 7 = 3.15. When 補殺 is 0 and 刺殺 is null or 0 the column holds
            ' a full-width space instead of a number, so the column mixes text and numbers.
            .AppendLine("  IIf([選手成績].[補殺]=0 And (IsNull([選手成績].[刺殺])=Yes Or [選手成績].[刺殺]=0),""　"",Val([選手成績].[打点])/([選手成績].[補殺]+IIf(IsNull([選手成績].[刺殺])=Yes,0,[選手成績].[刺殺])/3)*7) AS 防御率,")
            .AppendLine("  選手成績.試合番号")

            .AppendLine("   FROM (選手成績")
            .AppendLine("   LEFT JOIN チーム")
            .AppendLine("   ON 選手成績.チーム番号 = チーム.チーム番号)")
            ' Players are matched on both 背番号 and チーム番号; with LEFT JOIN an unmatched row still
            ' appears, with a null 選手名.
            .AppendLine("   LEFT JOIN 選手")
            .AppendLine("   ON (選手成績.背番号 = 選手.背番号)")
            .AppendLine("    AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("  WHERE (((選手成績.区分)=2))")
            .AppendLine(" ORDER BY ")
            .AppendLine("  選手成績.チーム番号,")
            .AppendLine("  選手成績.試合番号,")
            .AppendLine("  選手成績.記録番号")

        End With
        Return DoFill(sql.ToString)
    End Function
    '-------------"MAX選手成績--校ビックリ-------------
    Friend Function ExcelTransfer_Batter() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  選手成績.左")
            ' Joins the three position columns into one text value, e.g. two filled positions and
            ' one empty give a two-position string.
            .AppendLine(" ,[位置１] & [位置２] & [位置３] AS 位置")
            .AppendLine(" , 選手.選手名")
            .AppendLine(" , 選手成績.背番号")
            .AppendLine(" , チーム.チーム名")
            .AppendLine(" , 選手成績.打席数")
            .AppendLine(" , 選手成績.打数")
            .AppendLine(" , 選手成績.安打")
            .AppendLine(" , 選手成績.得点")
            .AppendLine(" , 選手成績.打点")
            .AppendLine(" , 選手成績.犠牲打")
            .AppendLine(" , 選手成績.四球")
            .AppendLine(" , 選手成績.死球")
            .AppendLine(" , 選手成績.三振")
            .AppendLine(" , 選手成績.盗塁")
            .AppendLine(" , 選手成績.残塁")
            ' 出塁 adds hits, walks and hit-by-pitches, e.g. 2 + 1 + 0 = 3.
            .AppendLine(" , [選手成績].[安打]+[選手成績].[四球]+[選手成績].[死球] AS 出塁")
            .AppendLine(" , 選手成績.打撃妨")
            .AppendLine(" , 選手成績.本塁打")
            .AppendLine(" , 選手成績.三塁打")
            .AppendLine(" , 選手成績.二塁打")
            ' 打撃率 = 安打 / 打数, e.g. 3 / 10 = 0.3; a zero 打数 yields a full-width space so no division
            ' by zero occurs.
            .AppendLine(" , IIf(Val([選手成績].[打数])=0,""　"",Val([選手成績].[安打])/Val([選手成績].[打数])) AS 打撃率")
            .AppendLine(" , 選手成績.補殺")
            .AppendLine(" , 選手成績.刺殺")
            .AppendLine(" , 選手成績.失策")
            ' 守備率 = (補殺 + 刺殺) / (補殺 + 刺殺 + 失策), e.g. (4 + 5) / (4 + 5 + 1) = 0.9; when all three
            ' are 0 the column holds a full-width space.
            .AppendLine(" , IIf(Val([選手成績].[補殺])=0 And Val([選手成績].[刺殺])=0 And Val([選手成績].[失策])=0,""　"",(Val([選手成績].[補殺])+Val([選手成績].[刺殺]))/(Val([選手成績].[補殺])+Val([選手成績].[刺殺])+Val([選手成績].[失策]))) AS 守備率")
            .AppendLine(" , 選手成績.試合番号")
            .AppendLine("   FROM (選手成績 LEFT JOIN 選手 ON (選手成績.背番号 = 選手.背番号) ")
            .AppendLine("    AND (選手成績.チーム番号 = 選手.チーム番号)) ")
            .AppendLine("    LEFT JOIN チーム ON 選手成績.チーム番号 = チーム.チーム番号")
            .AppendLine("  WHERE (((選手成績.区分)=1))")
            .AppendLine("  ORDER BY ")
            .AppendLine("   選手成績.チーム番号")
            .AppendLine("  ,選手成績.試合番号")
            .AppendLine("  ,選手成績.記録番号")

        End With
        Return DoFill(sql.ToString)

    End Function
    '-------------"MAXチーム名-------------
    Friend Function ExcelTransfer_teamNM() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  チーム.チーム番号")
            .AppendLine(" ,チーム.チーム名")
            .AppendLine(" ,チーム.都道府県")
            .AppendLine(" ,選手成績.試合番号")
            .AppendLine("  FROM チーム LEFT JOIN 選手成績 ON チーム.チーム番号 = 選手成績.チーム番号")
            .AppendLine("  GROUP BY チーム.チーム番号")
            .AppendLine(" ,チーム.チーム名")
            .AppendLine(" ,チーム.都道府県")
            .AppendLine(" ,選手成績.試合番号")
            .AppendLine("  ORDER BY")
            .AppendLine("  チーム.チーム番号")
        End With
        Return DoFill(sql.ToString)

    End Function
    '-------------"MAX 試合成績-------------
    Friend Function ExcelTransfer_GameResult() As DataTable
        Dim sql As New StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  試合情報.試合番号")
            ' 合計１ is the total of the lower-numbered team: 先合計 when the batting-first team has the
            ' lower number, otherwise 後合計表示; 合計２ mirrors it.
            .AppendLine(" ,IIf([試合情報].[先攻チーム番号]<[試合情報].[後攻チーム番号],[試合情報].[先合計],[試合情報].[後合計表示]) AS 合計１")
            .AppendLine(" , IIf([試合情報].[先攻チーム番号]>[試合情報].[後攻チーム番号],[試合情報].[先合計],[試合情報].[後合計表示]) AS 合計２")
            ' 勝敗 is 1 when the lower-numbered team won and 2 when the higher-numbered one did. A
            ' side wins with the larger total or when only its 先８/後８ column is non-null. Example:
            ' 先攻 5, 後攻 8, 先合計 4, 後合計 2 gives 1. Equal totals with both columns filled give 0.
            .AppendLine(" , IIf([試合情報].[先攻チーム番号]<[後攻チーム番号] And ([先合計]>[後合計] Or (IsNull([先８])=No And IsNull([後８])=Yes)),1,IIf([先攻チーム番号]<[後攻チーム番号] And ([先合計]<[後合計] Or (IsNull([先８])=Yes And IsNull([後８])=No)),2,IIf([先攻チーム番号]>[後攻チーム番号] And ([先合計]>[後合計] Or (IsNull([先８])=No And IsNull([後８])=Yes)),2,IIf([先攻チーム番号]>[後攻チーム番号] And ([先合計]<[後合計] Or (IsNull([先８])=Yes And IsNull([後８])=No)),1,0)))) AS 勝敗")
            .AppendLine(" , IIf([試合情報].[先攻チーム番号]<[試合情報].[後攻チーム番号],[チーム].[チーム名],[チーム_1].[チーム名]) AS チーム名１,IIf([試合情報].[先攻チーム番号]<[試合情報].[後攻チーム番号],[チーム_1].[チーム名],[チーム].[チーム名]) AS チーム名２")
            ' INNER JOINs drop any game whose 先攻 or 後攻 team number has no チーム row; チーム_1 is the
            ' second copy of チーム, for the batting-second side.
            .AppendLine(" FROM (試合情報 INNER JOIN チーム ON 試合情報.先攻チーム番号 = チーム.チーム番号) ")
            .AppendLine("  INNER JOIN チーム AS チーム_1 ON 試合情報.後攻チーム番号 = チーム_1.チーム番号")
            .AppendLine("  ORDER BY")
            .AppendLine("  試合情報.試合番号")

        End With
        Return DoFill(sql.ToString)
    End Function
#End Region

#Region " IDENTITY RESET処理 "
    ''' <summary>
    ''' 列のAuto Number( Identity)を初期化する
    ''' </summary>
    ''' <param name="tblNM">対象テーブル名</param>
    ''' <param name="columnNM">列名</param>
    ''' <returns>0以外-正常終了</returns>
    ''' <remarks></remarks>
    Friend Function ResetAutoNumber(ByVal tblNM As String, ByVal columnNM As String) As Integer

        Dim ret As Integer

        Dim sql As New System.Text.StringBuilder
        With sql
            ' Table and column names are placed into the statement text unchanged, so they must be
            ' usable as written in SQL, bracketed where needed.
            .AppendLine("ALTER TABLE " & tblNM & " ")
            ' Identity(1, 1) sets seed 1 and increment 1.
            .AppendLine("ALTER COLUMN " & columnNM & " Identity( 1, 1 )")
        End With

        Try
            ' OptimisticLockType.None is passed because this statement alters schema rather than
            ' rows.
            ret = DoExecute(sql.ToString, OptimisticLockType.None)
        Catch ex As Exception
            ' Any exception is turned into 0, so callers see failure only as a zero return and
            ' never get the exception itself.
            ret = 0
        End Try

        Return ret

    End Function
#End Region

End Class
