' Builds parameterised SQL for the realtime game tables and runs it through the inherited FxDao
' helpers DoFill, DoInsert and DoDelete. Two queries total 選手成績 rows for one team over every game
' except the given one, one row per 背番号: 区分 1 gives the 打数 and 安打 sums, and 区分 2 gives the 補殺, 刺殺
' and 打点 sums. Three pairs of insert methods each write one row into リアルタイム結果, リアルタイム投手 or
' リアルタイム打者. In each pair, one method reads the first row of a DataTable and the other reads a
' single DataRow, and the pairs expect slightly different source column names. Three delete
' methods remove rows from リアルタイム打者 and リアルタイム投手 by game and team, and each method builds its own
' parameter list and SQL text without shared state.
Option Strict Off
Option Explicit On

Imports NC.Fx.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Math
Imports System.Text

Partial Public Class Dao_REALTIME
    Inherits FxDao

#Region " メソッド "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 同一選手の成績（打境界線）データ検索
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <returns>データテーブル</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function GetBattingAve(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable

        ' The parameter names added here must stay in step with the :チーム番号 and :試合番号 placeholders
        ' in the SQL below, both in name and in order, because the query text refers to them only
        ' by those names.
        Dim prm As New FxParameterList
        With prm

            ' Both values are declared as DbType.Int16 even though the arguments are Integer.
            .Add("チーム番号", DbType.Int16, TEAM_NO)
            .Add("試合番号", DbType.Int16, GAME_NO)
        End With

        ' AppendLine ends every fragment with a line break, so keywords and column names stay
        ' separated in the final text even where a fragment has no trailing space.
        With New System.Text.StringBuilder
            .AppendLine("SELECT ")
            .AppendLine(" A.背番号 ")
            .AppendLine(" ,SUM(A.打数) AS 大会通算打数 ")
            .AppendLine(" ,SUM(A.安打) AS 大会通算安打数 ")
            .AppendLine("FROM ")
            .AppendLine(" 選手成績 A ")
            .AppendLine("WHERE ")
            ' Only rows with 区分 1 are summed here; GetPitchingAve reads the 区分 2 rows of the same
            ' table.
            .AppendLine("       A.区分 = 1 ")
            .AppendLine("AND A.チーム番号 = :チーム番号 ")
            ' Rows of the given game are left out, so the totals cover the team's other games
            ' only. For example, a 背番号 with 打数 4 in game 1, 3 in game 2 and 5 in game 3 gets
            ' 大会通算打数 7 when GAME_NO is 3.
            .AppendLine("AND A.試合番号 <> :試合番号 ")
            ' 区分 and チーム番号 are fixed by the WHERE clause, so grouping on them still yields one row
            ' per 背番号. A 背番号 with no rows outside this game is absent from the result, and a team
            ' with no such rows gets an empty table.
            .AppendLine("GROUP BY ")
            .AppendLine("  A.区分 ")
            .AppendLine(" ,A.チーム番号 ")
            .AppendLine(" ,A.背番号 ")

            ' Callers read the result through the aliases 背番号, 大会通算打数 and 大会通算安打数, so renaming an
            ' alias here changes what they must look up.
            Return DoFill(.ToString(), prm)
        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 同一選手の成績（投境界線）データ検索
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <returns>データテーブル</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function GetPitchingAve(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable

        ' Built the same way as in GetBattingAve; the two names must match the placeholders in the
        ' query below.
        Dim prm As New FxParameterList
        With prm

            .Add("チーム番号", DbType.Int16, TEAM_NO)
            .Add("試合番号", DbType.Int16, GAME_NO)
        End With

        With New System.Text.StringBuilder
            .AppendLine("SELECT ")
            .AppendLine("     A.背番号 ")
            ' The multiplication applies to the summed 補殺 before 刺殺 is added. For example, 補殺 of 2
            ' and 1 over two games with 刺殺 of 1 gives (2 + 1) * 3 + 1 = 10 under the alias
            ' 大会通算投球回数.
            .AppendLine("    ,SUM(A.補殺) * 3 + SUM(A.刺殺) AS 大会通算投球回数 ")
            ' The 打点 column is summed but returned under the alias 大会通算自責点, and callers see only
            ' the alias.
            .AppendLine("    ,SUM(A.打点) AS 大会通算自責点 ")
            .AppendLine("FROM ")
            .AppendLine("    選手成績 A ")
            .AppendLine("WHERE ")
            ' Selects the 区分 2 rows, which are the counterpart of the 区分 1 rows summed in
            ' GetBattingAve.
            .AppendLine("        A.区分 = 2  ")
            .AppendLine("    AND A.チーム番号 = :チーム番号 ")
            ' As in GetBattingAve, the current game is excluded, so a team whose only rows are in
            ' this game yields an empty table.
            .AppendLine("    AND A.試合番号  <> :試合番号 ")
            .AppendLine("GROUP BY ")
            .AppendLine("     A.区分 ")
            .AppendLine("    ,A.チーム番号 ")
            .AppendLine("    ,A.背番号 ")

            ' Returns one row per 背番号 with the columns 背番号, 大会通算投球回数 and 大会通算自責点.
            Return DoFill(.ToString(), prm)
        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 成績データを書き込み
    ''' </summary>
    ''' <param name="RecordDT">成績データ</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function InsBatterRecord(ByVal RecordDT As DataTable) As Integer

        ' Only Rows(0) of RecordDT is read and any further rows are ignored. An empty table throws
        ' IndexOutOfRangeException here, before any SQL runs. Each cell is turned into text with
        ' ToString, where a DBNull cell gives an empty string, and is then passed through
        ' NullHenkan before binding.
        Dim prm As New FxParameterList
        With prm

            .Add("試合番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("チーム番号").ToString))
            ' The value comes from a source column named NO and is written to the table column
            ' ナンバー. INSKekka reads the column ナンバー instead, so the two methods need differently
            ' shaped input rows.
            .Add("NO", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("NO").ToString))
            ' イニング and 打順 are bound as String, while the other numeric-looking values such as 表裏
            ' and 背番号 are bound as Int16.
            .Add("イニング", DbType.String, NullHenkan(RecordDT.Rows(0).Item("イニング").ToString))
            .Add("表裏", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("表裏").ToString))
            .Add("打順", DbType.String, NullHenkan(RecordDT.Rows(0).Item("打順").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("背番号").ToString))
            .Add("打者名", DbType.String, NullHenkan(RecordDT.Rows(0).Item("打者名").ToString))
            .Add("成績種別", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("成績種別").ToString))
            .Add("成績", DbType.String, NullHenkan(RecordDT.Rows(0).Item("成績").ToString))
            .Add("打点", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("打点").ToString))
            .Add("投手名", DbType.String, NullHenkan(RecordDT.Rows(0).Item("投手名").ToString))
            .Add("投手背番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("投手背番号").ToString))
            .Add("成績ポジション", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("成績ポジション").ToString))
        End With

        With New System.Text.StringBuilder

            ' The column list and the VALUES list are kept in the same order, position by
            ' position. A new column needs a slot in both lists at the same position, plus a
            ' matching entry in prm above.
            .AppendLine("INSERT INTO")
            .AppendLine("リアルタイム結果")
            .AppendLine("(")
            .AppendLine("         試合番号")
            .AppendLine("        ,チーム番号")
            .AppendLine("        ,ナンバー")
            .AppendLine("        ,イニング")
            .AppendLine("        ,表裏")
            .AppendLine("        ,打順")
            .AppendLine("        ,背番号")
            .AppendLine("        ,打者名")
            .AppendLine("        ,成績種別")
            .AppendLine("        ,成績")
            .AppendLine("        ,打点")
            .AppendLine("        ,投手名")
            .AppendLine("        ,投手背番号")
            .AppendLine("        ,成績ポジション")
            .AppendLine(")")
            .AppendLine("VALUES")
            .AppendLine("(")
            .AppendLine("         :試合番号")
            .AppendLine("        ,:チーム番号")
            .AppendLine("        ,:NO")
            .AppendLine("        ,:イニング")
            .AppendLine("        ,:表裏")
            .AppendLine("        ,:打順")
            .AppendLine("        ,:背番号")
            .AppendLine("        ,:打者名")
            .AppendLine("        ,:成績種別")
            .AppendLine("        ,:成績")
            .AppendLine("        ,:打点")
            .AppendLine("        ,:投手名")
            .AppendLine("        ,:投手背番号")
            .AppendLine("        ,:成績ポジション")
            .AppendLine("    )")


            ' The result of DoInsert is passed straight back as the 処理件数 described in the summary.
            Return DoInsert(.ToString(), prm)

        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 投手成績データを投手テーブルに書き込み
    ''' </summary>
    ''' <param name="RecordDT">成績データ</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function InsPitcherRecord(ByVal RecordDT As DataTable) As Integer

        ' As in InsBatterRecord, only the first row of RecordDT is read, and an empty table throws
        ' before the insert.
        Dim prm As New FxParameterList
        With prm

            .Add("試合番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("チーム番号").ToString))
            .Add("登板順", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("登板順").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("背番号").ToString))
            ' The 選手名 parameter is filled from the source column 投手名. INSToshu reads a column
            ' named 選手名 instead, so a table shaped for one of these methods does not fit the
            ' other.
            .Add("選手名", DbType.String, NullHenkan(RecordDT.Rows(0).Item("投手名").ToString))
            .Add("投球回数", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("投球回数").ToString))
            .Add("投球n", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("投球n").ToString))
            .Add("失点", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("失点").ToString))
            .Add("自責点", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("自責点").ToString))
            .Add("不正投球", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("不正投球").ToString))
            .Add("暴投", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("暴投").ToString))
        End With

        With New System.Text.StringBuilder

            ' Eleven columns are paired one-to-one with eleven placeholders. Adding or removing a
            ' column means editing the column list, the VALUES list and the parameter list
            ' together.
            .AppendLine("INSERT INTO")
            .AppendLine("リアルタイム投手")
            .AppendLine("(")
            .AppendLine("     試合番号")
            .AppendLine("    ,チーム番号")
            .AppendLine("    ,登板順")
            .AppendLine("    ,背番号")
            .AppendLine("    ,選手名")
            .AppendLine("    ,投球回数")
            .AppendLine("    ,投球n")
            .AppendLine("    ,失点")
            .AppendLine("    ,自責点")
            .AppendLine("    ,不正投球")
            .AppendLine("    ,暴投")
            .AppendLine(")")
            .AppendLine("VALUES")
            .AppendLine("(")
            .AppendLine("	 :試合番号")
            .AppendLine("	,:チーム番号")
            .AppendLine("	,:登板順")
            .AppendLine("	,:背番号")
            .AppendLine("	,:選手名")
            .AppendLine("	,:投球回数")
            .AppendLine("	,:投球n")
            .AppendLine("	,:失点")
            .AppendLine("	,:自責点")
            .AppendLine("	,:不正投球")
            .AppendLine("	,:暴投")
            .AppendLine("    )")


            ' Returns the count reported by DoInsert for this single-row insert.
            Return DoInsert(.ToString(), prm)

        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' オーダー選手データを書き込み
    ''' </summary>
    ''' <param name="RecordDT">成績データ</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function InsBatter(ByVal RecordDT As DataTable) As Integer

        ' Only Rows(0) is used; an empty RecordDT throws before anything is written.
        Dim prm As New FxParameterList
        With prm

            .Add("試合番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("チーム番号").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("背番号").ToString))
            .Add("守備位置1", DbType.String, NullHenkan(RecordDT.Rows(0).Item("守備位置1").ToString))
            .Add("守備位置2", DbType.String, NullHenkan(RecordDT.Rows(0).Item("守備位置2").ToString))
            .Add("守備位置3", DbType.String, NullHenkan(RecordDT.Rows(0).Item("守備位置3").ToString))
            .Add("守備位置4", DbType.String, NullHenkan(RecordDT.Rows(0).Item("守備位置4").ToString))
            .Add("選手名", DbType.String, NullHenkan(RecordDT.Rows(0).Item("選手名").ToString))
            ' 先発フラグ is bound as String, while 先攻後攻フラグ is bound as Int16, so the two flags travel
            ' with different parameter types.
            .Add("先発フラグ", DbType.String, NullHenkan(RecordDT.Rows(0).Item("先発フラグ").ToString))
            .Add("打順", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("打順").ToString))
            .Add("先攻後攻フラグ", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("先攻後攻フラグ").ToString))
        End With

        With New System.Text.StringBuilder

            ' The row written here carries 先攻後攻フラグ, which DelBatter later uses to remove the rows
            ' of one flag value within a game and team.
            .AppendLine("INSERT INTO")
            .AppendLine("リアルタイム打者")
            .AppendLine("(")
            .AppendLine("         試合番号")
            .AppendLine("        ,チーム番号")
            .AppendLine("        ,背番号")
            .AppendLine("        ,守備位置1")
            .AppendLine("        ,守備位置2")
            .AppendLine("        ,守備位置3")
            .AppendLine("        ,守備位置4")
            .AppendLine("        ,選手名")
            .AppendLine("        ,先発フラグ")
            .AppendLine("        ,打順")
            .AppendLine("        ,先攻後攻フラグ")
            .AppendLine(")")
            .AppendLine("VALUES")
            .AppendLine("(")
            .AppendLine("         :試合番号")
            .AppendLine("        ,:チーム番号")
            .AppendLine("        ,:背番号")
            .AppendLine("        ,:守備位置1")
            .AppendLine("        ,:守備位置2")
            .AppendLine("        ,:守備位置3")
            .AppendLine("        ,:守備位置4")
            .AppendLine("        ,:選手名")
            .AppendLine("        ,:先発フラグ")
            .AppendLine("        ,:打順")
            .AppendLine("        ,:先攻後攻フラグ")
            .AppendLine("    )")

            ' Returns the count from DoInsert for the one row built from RecordDT's first row.
            Return DoInsert(.ToString(), prm)

        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 成績データを書き込み
    ''' </summary>
    ''' <param name="dr">成績データ</param>
    ''' <returns >処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function INSKekka(ByVal dr As DataRow) As Integer

        ' Works on a single DataRow rather than a table, so a caller can insert several rows by
        ' calling it once per row. The SQL is the same as in InsBatterRecord.
        Dim prm As New FxParameterList

        With prm
            .Add("試合番号", DbType.Int16, NullHenkan(dr.Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr.Item("チーム番号").ToString))
            ' The number is read from the source column ナンバー, unlike InsBatterRecord, which reads
            ' it from NO. Both bind it to the :NO placeholder.
            .Add("NO", DbType.Int16, NullHenkan(dr.Item("ナンバー").ToString))
            .Add("イニング", DbType.String, NullHenkan(dr.Item("イニング").ToString))
            .Add("表裏", DbType.Int16, NullHenkan(dr.Item("表裏").ToString))
            .Add("打順", DbType.String, NullHenkan(dr.Item("打順").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(dr.Item("背番号").ToString))
            .Add("打者名", DbType.String, NullHenkan(dr.Item("打者名").ToString))
            .Add("成績種別", DbType.Int16, NullHenkan(dr.Item("成績種別").ToString))
            .Add("成績", DbType.String, NullHenkan(dr.Item("成績").ToString))
            .Add("打点", DbType.Int16, NullHenkan(dr.Item("打点").ToString))
            .Add("投手名", DbType.String, NullHenkan(dr.Item("投手名").ToString))
            .Add("投手背番号", DbType.Int16, NullHenkan(dr.Item("投手背番号").ToString))
            .Add("成績ポジション", DbType.Int16, NullHenkan(dr.Item("成績ポジション").ToString))
        End With

        ' This text is the same as in InsBatterRecord; changing one without the other makes the
        ' two write paths into リアルタイム結果 differ.
        With New System.Text.StringBuilder
            .AppendLine("INSERT INTO")
            .AppendLine("リアルタイム結果")
            .AppendLine("(")
            .AppendLine("         試合番号")
            .AppendLine("        ,チーム番号")
            .AppendLine("        ,ナンバー")
            .AppendLine("        ,イニング")
            .AppendLine("        ,表裏")
            .AppendLine("        ,打順")
            .AppendLine("        ,背番号")
            .AppendLine("        ,打者名")
            .AppendLine("        ,成績種別")
            .AppendLine("        ,成績")
            .AppendLine("        ,打点")
            .AppendLine("        ,投手名")
            .AppendLine("        ,投手背番号")
            .AppendLine("        ,成績ポジション")
            .AppendLine(")")
            .AppendLine("VALUES")
            .AppendLine("(")
            .AppendLine("         :試合番号")
            .AppendLine("        ,:チーム番号")
            .AppendLine("        ,:NO")
            .AppendLine("        ,:イニング")
            .AppendLine("        ,:表裏")
            .AppendLine("        ,:打順")
            .AppendLine("        ,:背番号")
            .AppendLine("        ,:打者名")
            .AppendLine("        ,:成績種別")
            .AppendLine("        ,:成績")
            .AppendLine("        ,:打点")
            .AppendLine("        ,:投手名")
            .AppendLine("        ,:投手背番号")
            .AppendLine("        ,:成績ポジション")
            .AppendLine("    )")

            ' Returns the DoInsert count for this one row.
            Return DoInsert(.ToString(), prm)
        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 投手データを書き込み
    ''' </summary>
    ''' <param name="dr">成績データ</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function INSToshu(ByVal dr As DataRow) As Integer

        ' Takes one DataRow, so each call inserts one row into リアルタイム投手. The source row must hold
        ' a column named 選手名, not 投手名 as InsPitcherRecord expects.
        Dim prm As New FxParameterList

        With prm
            .Add("試合番号", DbType.Int16, NullHenkan(dr.Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr.Item("チーム番号").ToString))
            .Add("登板順", DbType.Int16, NullHenkan(dr.Item("登板順").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(dr.Item("背番号").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr.Item("選手名").ToString))
            .Add("投球回数", DbType.Int16, NullHenkan(dr.Item("投球回数").ToString))
            .Add("投球n", DbType.Int16, NullHenkan(dr.Item("投球n").ToString))
            .Add("失点", DbType.Int16, NullHenkan(dr.Item("失点").ToString))
            .Add("自責点", DbType.Int16, NullHenkan(dr.Item("自責点").ToString))
            .Add("不正投球", DbType.Int16, NullHenkan(dr.Item("不正投球").ToString))
            .Add("暴投", DbType.Int16, NullHenkan(dr.Item("暴投").ToString))
        End With

        ' This SQL is the same as in InsPitcherRecord, so column changes to リアルタイム投手 must be made
        ' in both methods.
        With New System.Text.StringBuilder
            .AppendLine("INSERT INTO")
            .AppendLine("リアルタイム投手")
            .AppendLine("(")
            .AppendLine("     試合番号")
            .AppendLine("    ,チーム番号")
            .AppendLine("    ,登板順")
            .AppendLine("    ,背番号")
            .AppendLine("    ,選手名")
            .AppendLine("    ,投球回数")
            .AppendLine("    ,投球n")
            .AppendLine("    ,失点")
            .AppendLine("    ,自責点")
            .AppendLine("    ,不正投球")
            .AppendLine("    ,暴投")
            .AppendLine(")")
            .AppendLine("VALUES")
            .AppendLine("(")
            .AppendLine("	 :試合番号")
            .AppendLine("	,:チーム番号")
            .AppendLine("	,:登板順")
            .AppendLine("	,:背番号")
            .AppendLine("	,:選手名")
            .AppendLine("	,:投球回数")
            .AppendLine("	,:投球n")
            .AppendLine("	,:失点")
            .AppendLine("	,:自責点")
            .AppendLine("	,:不正投球")
            .AppendLine("	,:暴投")
            .AppendLine("    )")

            ' Returns the count from DoInsert.
            Return DoInsert(.ToString(), prm)
        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' オーダーデータを書き込み
    ''' </summary>
    ''' <param name="dr">成績データ</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function INSDasha(ByVal dr As DataRow) As Integer

        ' This is the single-row counterpart of InsBatter and reads the same source column names
        ' from dr.
        Dim prm As New FxParameterList
        With prm
            .Add("試合番号", DbType.Int16, NullHenkan(dr.Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr.Item("チーム番号").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(dr.Item("背番号").ToString))
            .Add("守備位置1", DbType.String, NullHenkan(dr.Item("守備位置1").ToString))
            .Add("守備位置2", DbType.String, NullHenkan(dr.Item("守備位置2").ToString))
            .Add("守備位置3", DbType.String, NullHenkan(dr.Item("守備位置3").ToString))
            .Add("守備位置4", DbType.String, NullHenkan(dr.Item("守備位置4").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr.Item("選手名").ToString))
            .Add("先発フラグ", DbType.String, NullHenkan(dr.Item("先発フラグ").ToString))
            .Add("打順", DbType.Int16, NullHenkan(dr.Item("打順").ToString))
            .Add("先攻後攻フラグ", DbType.Int16, NullHenkan(dr.Item("先攻後攻フラグ").ToString))
        End With

        ' This SQL is the same as in InsBatter; keep the two in step when リアルタイム打者 columns change.
        With New System.Text.StringBuilder

            .AppendLine("INSERT INTO")
            .AppendLine("リアルタイム打者")
            .AppendLine("(")
            .AppendLine("         試合番号")
            .AppendLine("        ,チーム番号")
            .AppendLine("        ,背番号")
            .AppendLine("        ,守備位置1")
            .AppendLine("        ,守備位置2")
            .AppendLine("        ,守備位置3")
            .AppendLine("        ,守備位置4")
            .AppendLine("        ,選手名")
            .AppendLine("        ,先発フラグ")
            .AppendLine("        ,打順")
            .AppendLine("        ,先攻後攻フラグ")
            .AppendLine(")")
            .AppendLine("VALUES")
            .AppendLine("(")
            .AppendLine("         :試合番号")
            .AppendLine("        ,:チーム番号")
            .AppendLine("        ,:背番号")
            .AppendLine("        ,:守備位置1")
            .AppendLine("        ,:守備位置2")
            .AppendLine("        ,:守備位置3")
            .AppendLine("        ,:守備位置4")
            .AppendLine("        ,:選手名")
            .AppendLine("        ,:先発フラグ")
            .AppendLine("        ,:打順")
            .AppendLine("        ,:先攻後攻フラグ")
            .AppendLine("    )")

            ' Returns the DoInsert count for the row.
            Return DoInsert(.ToString(), prm)

        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 選手データを削除
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <param name="ROW_NUM">先攻後攻フラグ</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function DelBatter(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer, ByVal ROW_NUM As Integer) As Integer

        ' ToString on an Integer always yields a digit string, so NullHenkan is never given an
        ' empty value here.
        Dim prm As New FxParameterList

        With prm
            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(TEAM_NO.ToString))
            ' The argument ROW_NUM is bound to 先攻後攻フラグ, not to any row number.
            .Add("先攻後攻フラグ", DbType.Int16, NullHenkan(ROW_NUM.ToString))
        End With

        With New System.Text.StringBuilder

            .AppendLine("DELETE * FROM リアルタイム打者")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号       = :試合番号")
            .AppendLine(" AND    チーム番号     = :チーム番号")
            ' Only rows of the given 先攻後攻フラグ are removed. For example, with flag 1, rows of the
            ' same game and team that carry flag 2 remain; DelTeamBatter removes both.
            .AppendLine(" AND    先攻後攻フラグ         = :先攻後攻フラグ")

            ' No optimistic lock check is requested, so the delete depends only on the WHERE
            ' clause. Its count is returned as 処理件数.
            Return DoDelete(.ToString(), prm, FxDao.OptimisticLockType.None)

        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 選手データを削除
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function DelTeamBatter(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As Integer

        Dim prm As New FxParameterList

        With prm
            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(TEAM_NO.ToString))
        End With

        With New System.Text.StringBuilder

            ' Removes every リアルタイム打者 row of the game and team, whatever the 先攻後攻フラグ value.
            .AppendLine("DELETE * FROM リアルタイム打者")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号       = :試合番号")
            .AppendLine(" AND    チーム番号     = :チーム番号")

            ' As in DelBatter, no lock type is passed to DoDelete, and the deleted count is
            ' returned.
            Return DoDelete(.ToString(), prm, FxDao.OptimisticLockType.None)

        End With

    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 投手データを削除
    ''' </summary>
    ''' <param name="GAME_NO">試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    ''' <param name="PLAYER_NUM">背番号</param>
    ''' <returns>処理件数</returns>
    ''' --------------------------------------------------------------------------------
    Friend Function DelPitcher(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer, ByVal PLAYER_NUM As Integer) As Integer

        Dim prm As New FxParameterList

        With prm
            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(TEAM_NO.ToString))
            .Add("背番号", DbType.Int16, NullHenkan(PLAYER_NUM.ToString))
        End With

        With New System.Text.StringBuilder

            ' The key is 背番号, not 登板順, so every row of that player in this game and team is
            ' removed. For example, a 背番号 with 登板順 1 and 3 loses both rows in one call.
            .AppendLine("DELETE * FROM リアルタイム投手")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号       = :試合番号")
            .AppendLine(" AND    チーム番号     = :チーム番号")
            .AppendLine(" AND    背番号         = :背番号")

            ' Returns the number of rows DoDelete reports for the removal.
            Return DoDelete(.ToString(), prm, FxDao.OptimisticLockType.None)

        End With

    End Function


#End Region

End Class
