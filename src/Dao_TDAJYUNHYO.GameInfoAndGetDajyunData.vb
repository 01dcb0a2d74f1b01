' Reads and writes the batting-order data in T打順表 and its companion table T打順表_SUB, using SQL text
' built in a StringBuilder and run by the FxDao base methods DoUpdate, DoDelete and DoFill. The
' two update methods copy the first row of a new DataTable into named parameters. They find the
' rows to change by the game number and date in the first row of an old DataTable, so a game can
' be renumbered or moved to another date. The delete methods clear either table for every game a
' team played, or clear it entirely; the sub-table deletion by team looks up its game numbers in
' T打順表, so it has to run before the main-table deletion. GetDajyunData joins game, batting-order
' and team data into one wide row per matching batting-order row for a report, and NullHenkan is
' shared by the update methods to turn blank cell text into DBNull.Value.
Option Strict On
Option Explicit On

Imports System.Text
Imports NC.Fx.Data

Partial Public Class Dao_TDAJYUNHYO
  Inherits FxDao

  ''' <summary>
  ''' 試合情報を更新します
  ''' </summary>
  Friend Function UpdateGameInfo(ByVal newDt As DataTable, ByVal oldDt As DataTable) As Integer

    ' Only row 0 of each table is read, so extra rows are ignored, and an empty table makes the
    ' Rows(0) lookup throw IndexOutOfRangeException before any SQL runs.
    Dim saveData As New FxParameterList

    With saveData
      ' Each cell goes through ToString and then NullHenkan, so a DBNull cell (whose ToString is
      ' an empty string) and an empty string both reach the database as NULL, while any other text
      ' is passed as it stands under the declared DbType.
      .Add("試合番号", DbType.Int16, NullHenkan(newDt.Rows(0).Item("試合番号").ToString))
      .Add("日付", DbType.Date, NullHenkan(newDt.Rows(0).Item("試合日").ToString))
      .Add("球場名", DbType.String, NullHenkan(newDt.Rows(0).Item("球場名").ToString))
      .Add("球審", DbType.String, NullHenkan(newDt.Rows(0).Item("球審").ToString))
      .Add("球審仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("球審カナ").ToString))
      .Add("一塁", DbType.String, NullHenkan(newDt.Rows(0).Item("一塁").ToString))
      .Add("一塁仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("一塁カナ").ToString))
      .Add("二塁", DbType.String, NullHenkan(newDt.Rows(0).Item("二塁").ToString))
      .Add("二塁仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("二塁カナ").ToString))
      .Add("三塁", DbType.String, NullHenkan(newDt.Rows(0).Item("三塁").ToString))
      .Add("三塁仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("三塁カナ").ToString))
      .Add("記録", DbType.String, NullHenkan(newDt.Rows(0).Item("記録").ToString))
      .Add("記録仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("記録カナ").ToString))
      .Add("放送員", DbType.String, NullHenkan(newDt.Rows(0).Item("天候").ToString))
      .Add("放送員仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("天候カナ").ToString))
      .Add("副審１", DbType.String, NullHenkan(newDt.Rows(0).Item("副審１").ToString))
      .Add("副審１仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("副審１カナ").ToString))
      .Add("副審２", DbType.String, NullHenkan(newDt.Rows(0).Item("副審２").ToString))
      .Add("副審２仮名", DbType.String, NullHenkan(newDt.Rows(0).Item("副審２カナ").ToString))
      ' The W parameters carry the key values from oldDt for the WHERE clause; with new game 12
      ' and old game 10 on the same date, rows with 試合番号 10 on that date become 12.
      .Add("試合番号W", DbType.Int16, NullHenkan(oldDt.Rows(0).Item("試合番号").ToString))
      .Add("日付W", DbType.Date, NullHenkan(oldDt.Rows(0).Item("試合日").ToString))
    End With

    'SQL文の組み立て
    Dim sql As New StringBuilder

    With sql
      ' Every row that matches the old game number and date is rewritten, not just one, since the
      ' WHERE clause has no other condition.
      .AppendLine("UPDATE Ｔ打順表 SET")
      .AppendLine("    試合番号   = :試合番号")
      .AppendLine(",   日付       = :日付")
      .AppendLine(",   球場名     = :球場名")
      .AppendLine(",   球審       = :球審")
      .AppendLine(",   球審仮名   = :球審仮名")
      .AppendLine(",   一塁       = :一塁")
      .AppendLine(",   一塁仮名   = :一塁仮名")
      .AppendLine(",   二塁       = :二塁")
      .AppendLine(",   二塁仮名   = :二塁仮名")
      .AppendLine(",   三塁       = :三塁")
      .AppendLine(",   三塁仮名   = :三塁仮名")
      .AppendLine(",   記録       = :記録")
      .AppendLine(",   記録仮名   = :記録仮名")
      .AppendLine(",   放送員     = :放送員")
      .AppendLine(",   放送員仮名 = :放送員仮名")
      .AppendLine(",   副審１     = :副審１")
      .AppendLine(",   副審１仮名 = :副審１仮名")
      .AppendLine(",   副審２     = :副審２")
      .AppendLine(",   副審２仮名 = :副審２仮名")
      .AppendLine("WHERE")
      ' The parameters were added in the same order as their placeholders appear here, SET values
      ' first and the two W keys last.
      .AppendLine("    試合番号   = :試合番号W")
      .AppendLine("AND 日付       = :日付W")
    End With

    ' OptimisticLockType.None is passed, so no lock check is requested and the old key values in
    ' the WHERE clause are the only condition on which rows change.
    Return MyBase.DoUpdate(sql.ToString, saveData, FxDao.OptimisticLockType.None)

  End Function

  ''' <summary>
  ''' 試合情報を更新します
  ''' </summary>
  Friend Function UpdateSubGameInfo(ByVal newDt As DataTable, ByVal oldDt As DataTable) As Integer

    ' Moves the T打順表_SUB rows to the same new game number and date as UpdateGameInfo; both match
    ' on the old keys from oldDt, so neither call depends on the other having run first, but
    ' calling only one leaves the two tables holding different keys for the same game.
    Dim saveData As New FxParameterList

    With saveData
      .Add("試合番号", DbType.Int16, NullHenkan(newDt.Rows(0).Item("試合番号").ToString))
      .Add("日付", DbType.Date, NullHenkan(newDt.Rows(0).Item("試合日").ToString))
      ' Same row-0 rule as UpdateGameInfo: an empty newDt or oldDt throws before the update runs.
      .Add("試合番号W", DbType.Int16, NullHenkan(oldDt.Rows(0).Item("試合番号").ToString))
      .Add("日付W", DbType.Date, NullHenkan(oldDt.Rows(0).Item("試合日").ToString))
    End With

    'SQL文の組み立て
    Dim sql As New StringBuilder

    With sql
      .AppendLine("UPDATE T打順表_SUB SET")
      .AppendLine("    試合番号   = :試合番号")
      .AppendLine(",   日付       = :日付")
      .AppendLine("WHERE")
      .AppendLine("    試合番号   = :試合番号W")
      .AppendLine("AND 日付       = :日付W")
    End With

    Return MyBase.DoUpdate(sql.ToString, saveData, FxDao.OptimisticLockType.None)

  End Function

  ''' <summary>
  ''' 試合番号からチーム単位にレコードを削除します
  ''' </summary>
  ''' <param name="teamNo">チーム番号</param>
  Friend Function DeleteTeamNo(ByVal teamNo As Integer) As Integer

    Dim param As New FxParameterList

    With param
      .Add("チーム番号", DbType.Int16, teamNo)
    End With

    '実行するSQLの実装
    Dim sql As New StringBuilder
    With sql
      .AppendLine("DELETE")
      .AppendLine("    *")
      .AppendLine("FROM")
      .AppendLine("    T打順表")
      .AppendLine("WHERE")
      ' The subquery collects every game in which the team batted first or second, and the outer
      ' DELETE removes all rows of those games, including the opposing lineup; if team 3 played
      ' game 5 against team 7, DeleteTeamNo(3) removes game 5 for team 7 as well.
      .AppendLine("    試合番号 IN(SELECT DISTINCT")
      .AppendLine("                    試合番号")
      .AppendLine("                FROM")
      .AppendLine("                    T打順表")
      .AppendLine("                WHERE")
      .AppendLine("                    先攻チーム番号 = :チーム番号")
      .AppendLine("                OR  後攻チーム番号 = :チーム番号)")
    End With

    ' When the team has no games the IN list is empty and no row is deleted.
    Return MyBase.DoDelete(sql.ToString, param, FxDao.OptimisticLockType.None)

  End Function

  ''' <summary>
  ''' テーブルの内容をすべて削除します
  ''' </summary>
  Friend Function Delete_ALL() As Integer

    '実行するSQLの実装
    Dim sql As New StringBuilder
    ' No WHERE clause, so every row of T打順表 is removed; T打順表_SUB is untouched and needs
    ' DeleteSub_ALL.
    With sql
      .AppendLine("DELETE")
      .AppendLine("    *")
      .AppendLine("FROM")
      .AppendLine("    T打順表")
    End With

    Return MyBase.DoDelete(sql.ToString, FxDao.OptimisticLockType.None)

  End Function

  ''' <summary>
  ''' 試合番号からチーム単位にレコードを削除します
  ''' </summary>
  ''' <param name="teamNo">チーム番号</param>
  Friend Function DeleteSubTeamNo(ByVal teamNo As Integer) As Integer

    ' Unlike DeleteTeamNo, this removes rows from T打順表_SUB while still finding the games in T打順表.
    Dim param As New FxParameterList

    With param
      .Add("チーム番号", DbType.Int16, teamNo)
    End With

    '実行するSQLの実装
    Dim sql As New StringBuilder
    With sql
      .AppendLine("DELETE")
      .AppendLine("    *")
      .AppendLine("FROM")
      .AppendLine("    T打順表_SUB")
      .AppendLine("WHERE")
      .AppendLine("    試合番号 IN(SELECT DISTINCT")
      .AppendLine("                    試合番号")
      .AppendLine("                FROM")
      ' The game numbers come from T打順表, not T打順表_SUB, so running DeleteTeamNo for the same team
      ' first empties this subquery and leaves the sub rows in place.
      .AppendLine("                    T打順表")
      .AppendLine("                WHERE")
      .AppendLine("                    先攻チーム番号 = :チーム番号")
      .AppendLine("                OR  後攻チーム番号 = :チーム番号)")
    End With

    Return MyBase.DoDelete(sql.ToString, param, FxDao.OptimisticLockType.None)

  End Function

  ''' <summary>
  ''' テーブルの内容をすべて削除します
  ''' </summary>
  Friend Function DeleteSub_ALL() As Integer

    '実行するSQLの実装
    Dim sql As New StringBuilder
    ' Clears every row of T打順表_SUB regardless of team or game.
    With sql
      .AppendLine("DELETE")
      .AppendLine("    *")
      .AppendLine("FROM")
      .AppendLine("    T打順表_SUB")
    End With

    Return MyBase.DoDelete(sql.ToString, FxDao.OptimisticLockType.None)

  End Function

  ''' <summary>
  ''' 確認
  ''' </summary>
  ''' <param name="itemValue">
  ''' DBNull.Value変換
  ''' </param>
  ''' <returns>
  ''' object(true:DBNull.Value false:元の値)
  ''' </returns>
  Private Function NullHenkan(ByVal itemValue As String) As Object
    ' Nothing and an empty string both become DBNull.Value; whitespace such as " " is not empty
    ' and is returned as the string itself.
    If String.IsNullOrEmpty(itemValue) = True Then
      Return DBNull.Value
    End If
    Return itemValue
  End Function

  ''' <summary>
  ''' 打順データのレポート用データを返す
  ''' </summary>
  ''' <returns>DataTable</returns>
  Friend Function GetDajyunData(ByVal gameNo As Integer) As DataTable
    '検索条件
    Dim param As New FxParameterList
    ' gameNo is the only filter and is matched against T打順表.試合番号 in the WHERE clause below.
    With param
      .Add("gameNo", DbType.Int16, gameNo)
    End With
    '実行するSQLの実装
    Dim sql As New StringBuilder
    With sql
      .AppendLine("SELECT")
      ' The scalar subquery reads 大会名 from the 大会名 table with no condition and repeats that value
      ' on every result row.
      .AppendLine("    (SELECT 大会名.大会名 FROM 大会名) AS 大会名")
      .AppendLine(",   試合情報.試合番号")
      .AppendLine(",   '第' & 試合情報.第　日 & '日目' AS 第n節大会")
      ' The date is formatted into text inside the query, so the returned 試合日 column is a string
      ' rather than a date.
      .AppendLine(",   FORMAT(試合情報.試合日,'YYYY年MM月DD日') AS 試合日")
      .AppendLine(",   試合情報.第　回戦 AS 第n試合")
      .AppendLine(",   試合情報.球場名 AS 会場")
      ' The team numbers come from T打順表, while the team names are joined on the team numbers held
      ' in 試合情報.
      .AppendLine(",   T打順表.先攻チーム番号")
      .AppendLine(",   先攻チーム.チーム名 AS 先攻チーム名")
      .AppendLine(",   T打順表.後攻チーム番号")
      .AppendLine(",   後攻チーム.チーム名 AS 後攻チーム名")
      ' Each side carries 30 names, 30 uniform numbers, 10 positions and 30 kana readings, the
      ' batting-first team (先) first and the batting-second team (後) after it.
      .AppendLine(",   Ｔ打順表.先氏名１")
      .AppendLine(",   Ｔ打順表.先氏名２")
      .AppendLine(",   Ｔ打順表.先氏名３")
      .AppendLine(",   Ｔ打順表.先氏名４")
      .AppendLine(",   Ｔ打順表.先氏名５")
      .AppendLine(",   Ｔ打順表.先氏名６")
      .AppendLine(",   Ｔ打順表.先氏名７")
      .AppendLine(",   Ｔ打順表.先氏名８")
      .AppendLine(",   Ｔ打順表.先氏名９")
      .AppendLine(",   Ｔ打順表.先氏名１０")
      .AppendLine(",   Ｔ打順表.先氏名１１")
      .AppendLine(",   Ｔ打順表.先氏名１２")
      .AppendLine(",   Ｔ打順表.先氏名１３")
      .AppendLine(",   Ｔ打順表.先氏名１４")
      .AppendLine(",   Ｔ打順表.先氏名１５")
      .AppendLine(",   Ｔ打順表.先氏名１６")
      .AppendLine(",   Ｔ打順表.先氏名１７")
      .AppendLine(",   Ｔ打順表.先氏名１８")
      .AppendLine(",   Ｔ打順表.先氏名１９")
      .AppendLine(",   Ｔ打順表.先氏名２０")
      .AppendLine(",   Ｔ打順表.先氏名２１")
      .AppendLine(",   Ｔ打順表.先氏名２２")
      .AppendLine(",   Ｔ打順表.先氏名２３")
      .AppendLine(",   Ｔ打順表.先氏名２４")
      .AppendLine(",   Ｔ打順表.先氏名２５")
      .AppendLine(",   Ｔ打順表.先氏名２６")
      .AppendLine(",   Ｔ打順表.先氏名２７")
      .AppendLine(",   Ｔ打順表.先氏名２８")
      .AppendLine(",   Ｔ打順表.先氏名２９")
      .AppendLine(",   Ｔ打順表.先氏名３０")
      .AppendLine(",   Ｔ打順表.先背番号１")
      .AppendLine(",   Ｔ打順表.先背番号２")
      .AppendLine(",   Ｔ打順表.先背番号３")
      .AppendLine(",   Ｔ打順表.先背番号４")
      .AppendLine(",   Ｔ打順表.先背番号５")
      .AppendLine(",   Ｔ打順表.先背番号６")
      .AppendLine(",   Ｔ打順表.先背番号７")
      .AppendLine(",   Ｔ打順表.先背番号８")
      .AppendLine(",   Ｔ打順表.先背番号９")
      .AppendLine(",   Ｔ打順表.先背番号１０")
      .AppendLine(",   Ｔ打順表.先背番号１１")
      .AppendLine(",   Ｔ打順表.先背番号１２")
      .AppendLine(",   Ｔ打順表.先背番号１３")
      .AppendLine(",   Ｔ打順表.先背番号１４")
      .AppendLine(",   Ｔ打順表.先背番号１５")
      .AppendLine(",   Ｔ打順表.先背番号１６")
      .AppendLine(",   Ｔ打順表.先背番号１７")
      .AppendLine(",   Ｔ打順表.先背番号１８")
      .AppendLine(",   Ｔ打順表.先背番号１９")
      .AppendLine(",   Ｔ打順表.先背番号２０")
      .AppendLine(",   Ｔ打順表.先背番号２１")
      .AppendLine(",   Ｔ打順表.先背番号２２")
      .AppendLine(",   Ｔ打順表.先背番号２３")
      .AppendLine(",   Ｔ打順表.先背番号２４")
      .AppendLine(",   Ｔ打順表.先背番号２５")
      .AppendLine(",   Ｔ打順表.先背番号２６")
      .AppendLine(",   Ｔ打順表.先背番号２７")
      .AppendLine(",   Ｔ打順表.先背番号２８")
      .AppendLine(",   Ｔ打順表.先背番号２９")
      .AppendLine(",   Ｔ打順表.先背番号３０")
      .AppendLine(",   Ｔ打順表.先位置１")
      .AppendLine(",   Ｔ打順表.先位置２")
      .AppendLine(",   Ｔ打順表.先位置３")
      .AppendLine(",   Ｔ打順表.先位置４")
      .AppendLine(",   Ｔ打順表.先位置５")
      .AppendLine(",   Ｔ打順表.先位置６")
      .AppendLine(",   Ｔ打順表.先位置７")
      .AppendLine(",   Ｔ打順表.先位置８")
      .AppendLine(",   Ｔ打順表.先位置９")
      .AppendLine(",   Ｔ打順表.先位置１０")
      .AppendLine(",   Ｔ打順表.先仮名１")
      .AppendLine(",   Ｔ打順表.先仮名２")
      .AppendLine(",   Ｔ打順表.先仮名３")
      .AppendLine(",   Ｔ打順表.先仮名４")
      .AppendLine(",   Ｔ打順表.先仮名５")
      .AppendLine(",   Ｔ打順表.先仮名６")
      .AppendLine(",   Ｔ打順表.先仮名７")
      .AppendLine(",   Ｔ打順表.先仮名８")
      .AppendLine(",   Ｔ打順表.先仮名９")
      .AppendLine(",   Ｔ打順表.先仮名１０")
      .AppendLine(",   Ｔ打順表.先仮名１１")
      .AppendLine(",   Ｔ打順表.先仮名１２")
      .AppendLine(",   Ｔ打順表.先仮名１３")
      .AppendLine(",   Ｔ打順表.先仮名１４")
      .AppendLine(",   Ｔ打順表.先仮名１５")
      .AppendLine(",   Ｔ打順表.先仮名１６")
      .AppendLine(",   Ｔ打順表.先仮名１７")
      .AppendLine(",   Ｔ打順表.先仮名１８")
      .AppendLine(",   Ｔ打順表.先仮名１９")
      .AppendLine(",   Ｔ打順表.先仮名２０")
      .AppendLine(",   Ｔ打順表.先仮名２１")
      .AppendLine(",   Ｔ打順表.先仮名２２")
      .AppendLine(",   Ｔ打順表.先仮名２３")
      .AppendLine(",   Ｔ打順表.先仮名２４")
      .AppendLine(",   Ｔ打順表.先仮名２５")
      .AppendLine(",   Ｔ打順表.先仮名２６")
      .AppendLine(",   Ｔ打順表.先仮名２７")
      .AppendLine(",   Ｔ打順表.先仮名２８")
      .AppendLine(",   Ｔ打順表.先仮名２９")
      .AppendLine(",   Ｔ打順表.先仮名３０")
      .AppendLine(",   Ｔ打順表.後氏名１")
      .AppendLine(",   Ｔ打順表.後氏名２")
      .AppendLine(",   Ｔ打順表.後氏名３")
      .AppendLine(",   Ｔ打順表.後氏名４")
      .AppendLine(",   Ｔ打順表.後氏名５")
      .AppendLine(",   Ｔ打順表.後氏名６")
      .AppendLine(",   Ｔ打順表.後氏名７")
      .AppendLine(",   Ｔ打順表.後氏名８")
      .AppendLine(",   Ｔ打順表.後氏名９")
      .AppendLine(",   Ｔ打順表.後氏名１０")
      .AppendLine(",   Ｔ打順表.後氏名１１")
      .AppendLine(",   Ｔ打順表.後氏名１２")
      .AppendLine(",   Ｔ打順表.後氏名１３")
      .AppendLine(",   Ｔ打順表.後氏名１４")
      .AppendLine(",   Ｔ打順表.後氏名１５")
      .AppendLine(",   Ｔ打順表.後氏名１６")
      .AppendLine(",   Ｔ打順表.後氏名１７")
      .AppendLine(",   Ｔ打順表.後氏名１８")
      .AppendLine(",   Ｔ打順表.後氏名１９")
      .AppendLine(",   Ｔ打順表.後氏名２０")
      .AppendLine(",   Ｔ打順表.後氏名２１")
      .AppendLine(",   Ｔ打順表.後氏名２２")
      .AppendLine(",   Ｔ打順表.後氏名２３")
      .AppendLine(",   Ｔ打順表.後氏名２４")
      .AppendLine(",   Ｔ打順表.後氏名２５")
      .AppendLine(",   Ｔ打順表.後氏名２６")
      .AppendLine(",   Ｔ打順表.後氏名２７")
      .AppendLine(",   Ｔ打順表.後氏名２８")
      .AppendLine(",   Ｔ打順表.後氏名２９")
      .AppendLine(",   Ｔ打順表.後氏名３０")
      .AppendLine(",   Ｔ打順表.後背番号１")
      .AppendLine(",   Ｔ打順表.後背番号２")
      .AppendLine(",   Ｔ打順表.後背番号３")
      .AppendLine(",   Ｔ打順表.後背番号４")
      .AppendLine(",   Ｔ打順表.後背番号５")
      .AppendLine(",   Ｔ打順表.後背番号６")
      .AppendLine(",   Ｔ打順表.後背番号７")
      .AppendLine(",   Ｔ打順表.後背番号８")
      .AppendLine(",   Ｔ打順表.後背番号９")
      .AppendLine(",   Ｔ打順表.後背番号１０")
      .AppendLine(",   Ｔ打順表.後背番号１１")
      .AppendLine(",   Ｔ打順表.後背番号１２")
      .AppendLine(",   Ｔ打順表.後背番号１３")
      .AppendLine(",   Ｔ打順表.後背番号１４")
      .AppendLine(",   Ｔ打順表.後背番号１５")
      .AppendLine(",   Ｔ打順表.後背番号１６")
      .AppendLine(",   Ｔ打順表.後背番号１７")
      .AppendLine(",   Ｔ打順表.後背番号１８")
      .AppendLine(",   Ｔ打順表.後背番号１９")
      .AppendLine(",   Ｔ打順表.後背番号２０")
      .AppendLine(",   Ｔ打順表.後背番号２１")
      .AppendLine(",   Ｔ打順表.後背番号２２")
      .AppendLine(",   Ｔ打順表.後背番号２３")
      .AppendLine(",   Ｔ打順表.後背番号２４")
      .AppendLine(",   Ｔ打順表.後背番号２５")
      .AppendLine(",   Ｔ打順表.後背番号２６")
      .AppendLine(",   Ｔ打順表.後背番号２７")
      .AppendLine(",   Ｔ打順表.後背番号２８")
      .AppendLine(",   Ｔ打順表.後背番号２９")
      .AppendLine(",   Ｔ打順表.後背番号３０")
      .AppendLine(",   Ｔ打順表.後位置１")
      .AppendLine(",   Ｔ打順表.後位置２")
      .AppendLine(",   Ｔ打順表.後位置３")
      .AppendLine(",   Ｔ打順表.後位置４")
      .AppendLine(",   Ｔ打順表.後位置５")
      .AppendLine(",   Ｔ打順表.後位置６")
      .AppendLine(",   Ｔ打順表.後位置７")
      .AppendLine(",   Ｔ打順表.後位置８")
      .AppendLine(",   Ｔ打順表.後位置９")
      .AppendLine(",   Ｔ打順表.後位置１０")
      .AppendLine(",   Ｔ打順表.後仮名１")
      .AppendLine(",   Ｔ打順表.後仮名２")
      .AppendLine(",   Ｔ打順表.後仮名３")
      .AppendLine(",   Ｔ打順表.後仮名４")
      .AppendLine(",   Ｔ打順表.後仮名５")
      .AppendLine(",   Ｔ打順表.後仮名６")
      .AppendLine(",   Ｔ打順表.後仮名７")
      .AppendLine(",   Ｔ打順表.後仮名８")
      .AppendLine(",   Ｔ打順表.後仮名９")
      .AppendLine(",   Ｔ打順表.後仮名１０")
      .AppendLine(",   Ｔ打順表.後仮名１１")
      .AppendLine(",   Ｔ打順表.後仮名１２")
      .AppendLine(",   Ｔ打順表.後仮名１３")
      .AppendLine(",   Ｔ打順表.後仮名１４")
      .AppendLine(",   Ｔ打順表.後仮名１５")
      .AppendLine(",   Ｔ打順表.後仮名１６")
      .AppendLine(",   Ｔ打順表.後仮名１７")
      .AppendLine(",   Ｔ打順表.後仮名１８")
      .AppendLine(",   Ｔ打順表.後仮名１９")
      .AppendLine(",   Ｔ打順表.後仮名２０")
      .AppendLine(",   Ｔ打順表.後仮名２１")
      .AppendLine(",   Ｔ打順表.後仮名２２")
      .AppendLine(",   Ｔ打順表.後仮名２３")
      .AppendLine(",   Ｔ打順表.後仮名２４")
      .AppendLine(",   Ｔ打順表.後仮名２５")
      .AppendLine(",   Ｔ打順表.後仮名２６")
      .AppendLine(",   Ｔ打順表.後仮名２７")
      .AppendLine(",   Ｔ打順表.後仮名２８")
      .AppendLine(",   Ｔ打順表.後仮名２９")
      .AppendLine(",   Ｔ打順表.後仮名３０")
      .AppendLine(",   Ｔ打順表.球審")
      .AppendLine(",   Ｔ打順表.球審仮名      AS 球審仮名")
      ' These aliases set the column names of the returned DataTable, so renaming one changes the
      ' name the caller must read.
      .AppendLine(",   Ｔ打順表.一塁          AS 一塁塁審")
      .AppendLine(",   Ｔ打順表.一塁仮名      AS 一塁塁審仮名")
      .AppendLine(",   Ｔ打順表.二塁          AS 二塁塁審")
      .AppendLine(",   Ｔ打順表.二塁仮名      AS 二塁塁審仮名")
      .AppendLine(",   Ｔ打順表.三塁          AS 三塁塁審")
      .AppendLine(",   Ｔ打順表.三塁仮名      AS 三塁塁審仮名")
      .AppendLine(",   Ｔ打順表.副審１")
      .AppendLine(",   Ｔ打順表.副審１仮名")
      .AppendLine(",   Ｔ打順表.副審２")
      .AppendLine(",   Ｔ打順表.副審２仮名")
      .AppendLine(",   Ｔ打順表.記録          AS 公式記録員")
      .AppendLine(",   Ｔ打順表.記録仮名      AS 公式記録員仮名")
      .AppendLine(",   Ｔ打順表.放送員")
      .AppendLine(",   Ｔ打順表.放送員仮名")
      .AppendLine("FROM")
      ' The parentheses group the joins so that the inner join result is extended by the first
      ' team lookup, then by the second.
      .AppendLine("    ((試合情報")
      ' INNER JOIN drops any game that has no T打順表 row, so such a game returns no rows at all.
      .AppendLine("INNER JOIN")
      .AppendLine("    T打順表")
      .AppendLine("ON")
      .AppendLine("    試合情報.試合番号 = T打順表.試合番号)")
      ' The team lookups are LEFT JOINs, so a team number with no チーム row still returns the row,
      ' with a null team name.
      .AppendLine("LEFT JOIN")
      .AppendLine("    チーム AS 先攻チーム")
      .AppendLine("ON  試合情報.先攻チーム番号 = 先攻チーム.チーム番号)")
      .AppendLine("LEFT JOIN")
      .AppendLine("    チーム AS 後攻チーム")
      .AppendLine("ON  試合情報.後攻チーム番号 = 後攻チーム.チーム番号")
      .AppendLine("WHERE")
      .AppendLine("    T打順表.試合番号 = :gameNo")
    End With

    ' DoFill runs the query with the gameNo parameter, and its DataTable is returned as is.
    Return MyBase.DoFill(sql.ToString, param)

  End Function

End Class
