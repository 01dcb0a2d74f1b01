' Data access for the batting-order table, split into a partial class over FxDao. Two queries
' return rows as DataTables: one by game number and date, and one by team number plus a back
' number found in any of 30 slots on either side. Two updates rewrite a team number, one in the
' 先攻チーム番号 column and one in the 後攻チーム番号 column. Every method follows the same path: it builds an
' FxParameterList, builds the SQL text with a StringBuilder, then passes both to the inherited
' DoFill or DoUpdate. No state is kept between calls.
Option Strict Off
Option Explicit On

Imports NC.Fx.Data
Imports System.Text
Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao


    ''' <summary>
    ''' 取得処理[試合日時から取得]
    ''' </summary>
    ''' <param name="gameNo"></param>
    Friend Function FillByGameNo(ByVal gameNo As Int32, ByVal gameDay As String) As DataTable

        ' The parameter names here must match the colon-prefixed placeholders in the SQL below,
        ' gameNo and date, because the SQL refers to the values only by those names.
        Dim _params As New FxParameterList
        With _params
            .Add("gameNo", DbType.Int16, gameNo)
            ' The date arrives as a string and passes through NullHenkan before it is bound with
            ' DbType.Date, so callers pass text rather than a DateTime.
            .Add("date", DbType.Date, NullHenkan(gameDay))
        End With

        ' The row is chosen by game number and date together, so the same game number on two
        ' different dates gives separate rows. A call matches only the one pairing it names.
        Dim _sql As New StringBuilder
        With _sql
            .AppendLine("SELECT")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    Ｔ打順表")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :gameNo")
            ' Both conditions are joined with AND. If no row has exactly this number on exactly
            ' this date, DoFill gets an empty result rather than a near match.
            .AppendLine("AND 日付     = :date")
        End With
        ' SELECT * returns the table's columns as stored, including 日付 as a date.
        ' FillByTeamNoAndBackNo instead returns 日付 as formatted text.
        Return DoFill(_sql.ToString, _params)

    End Function
    ''' <summary>
    ''' 取得処理[監督用]
    ''' </summary>
    ''' <param name="TeamNo"></param>
    Friend Function FillByTeamNoAndBackNo(ByVal TeamNo As Int32, ByVal BackNo As String) As DataTable

        ' The single BackNo parameter is bound once but referenced in all 60 back-number
        ' comparisons below. TeamNo is referenced twice, once for each side.
        Dim _params As New FxParameterList
        With _params
            .Add("TeamNo", DbType.Int16, TeamNo)
            ' The back number is bound as a string, so it matches the back-number columns as text.
            ' For example, "7" and "07" are different values.
            .Add("BackNo", DbType.String, NullHenkan(BackNo))
        End With

        Dim _sql As New StringBuilder
        With _sql
            .AppendLine("SELECT")
            .AppendLine("    試合番号")
            ' The date is formatted inside the query and given back the column name 日付. Callers
            ' reading this column therefore get text in year/month/day order, not a date value,
            ' unlike FillByGameNo.
            .AppendLine(",   FORMAT(日付,'YYYY/MM/DD') AS 日付")
            .AppendLine(",   先攻チーム番号")
            .AppendLine(",   後攻チーム番号")
            ' The columns are listed explicitly in six groups of 30 numbered slots each: names,
            ' back numbers and 仮名 for the 先 side, then the same three for the 後 side. Slot n in
            ' one group lines up with slot n in the other groups of the same side, so adding or
            ' removing a slot means changing all three groups of that side and the WHERE clause.
            .AppendLine(",   先氏名１")
            .AppendLine(",   先氏名２")
            .AppendLine(",   先氏名３")
            .AppendLine(",   先氏名４")
            .AppendLine(",   先氏名５")
            .AppendLine(",   先氏名６")
            .AppendLine(",   先氏名７")
            .AppendLine(",   先氏名８")
            .AppendLine(",   先氏名９")
            .AppendLine(",   先氏名１０")
            .AppendLine(",   先氏名１１")
            .AppendLine(",   先氏名１２")
            .AppendLine(",   先氏名１３")
            .AppendLine(",   先氏名１４")
            .AppendLine(",   先氏名１５")
            .AppendLine(",   先氏名１６")
            .AppendLine(",   先氏名１７")
            .AppendLine(",   先氏名１８")
            .AppendLine(",   先氏名１９")
            .AppendLine(",   先氏名２０")
            .AppendLine(",   先氏名２１")
            .AppendLine(",   先氏名２２")
            .AppendLine(",   先氏名２３")
            .AppendLine(",   先氏名２４")
            .AppendLine(",   先氏名２５")
            .AppendLine(",   先氏名２６")
            .AppendLine(",   先氏名２７")
            .AppendLine(",   先氏名２８")
            .AppendLine(",   先氏名２９")
            .AppendLine(",   先氏名３０")
            .AppendLine(",   先背番号１")
            .AppendLine(",   先背番号２")
            .AppendLine(",   先背番号３")
            .AppendLine(",   先背番号４")
            .AppendLine(",   先背番号５")
            .AppendLine(",   先背番号６")
            .AppendLine(",   先背番号７")
            .AppendLine(",   先背番号８")
            .AppendLine(",   先背番号９")
            .AppendLine(",   先背番号１０")
            .AppendLine(",   先背番号１１")
            .AppendLine(",   先背番号１２")
            .AppendLine(",   先背番号１３")
            .AppendLine(",   先背番号１４")
            .AppendLine(",   先背番号１５")
            .AppendLine(",   先背番号１６")
            .AppendLine(",   先背番号１７")
            .AppendLine(",   先背番号１８")
            .AppendLine(",   先背番号１９")
            .AppendLine(",   先背番号２０")
            .AppendLine(",   先背番号２１")
            .AppendLine(",   先背番号２２")
            .AppendLine(",   先背番号２３")
            .AppendLine(",   先背番号２４")
            .AppendLine(",   先背番号２５")
            .AppendLine(",   先背番号２６")
            .AppendLine(",   先背番号２７")
            .AppendLine(",   先背番号２８")
            .AppendLine(",   先背番号２９")
            .AppendLine(",   先背番号３０")
            .AppendLine(",   先仮名１")
            .AppendLine(",   先仮名２")
            .AppendLine(",   先仮名３")
            .AppendLine(",   先仮名４")
            .AppendLine(",   先仮名５")
            .AppendLine(",   先仮名６")
            .AppendLine(",   先仮名７")
            .AppendLine(",   先仮名８")
            .AppendLine(",   先仮名９")
            .AppendLine(",   先仮名１０")
            .AppendLine(",   先仮名１１")
            .AppendLine(",   先仮名１２")
            .AppendLine(",   先仮名１３")
            .AppendLine(",   先仮名１４")
            .AppendLine(",   先仮名１５")
            .AppendLine(",   先仮名１６")
            .AppendLine(",   先仮名１７")
            .AppendLine(",   先仮名１８")
            .AppendLine(",   先仮名１９")
            .AppendLine(",   先仮名２０")
            .AppendLine(",   先仮名２１")
            .AppendLine(",   先仮名２２")
            .AppendLine(",   先仮名２３")
            .AppendLine(",   先仮名２４")
            .AppendLine(",   先仮名２５")
            .AppendLine(",   先仮名２６")
            .AppendLine(",   先仮名２７")
            .AppendLine(",   先仮名２８")
            .AppendLine(",   先仮名２９")
            .AppendLine(",   先仮名３０")
            ' This is the 後 side, laid out the same way as the 先 side above: 30 names, then 30
            ' back numbers, then 30 仮名.
            .AppendLine(",   後氏名１")
            .AppendLine(",   後氏名２")
            .AppendLine(",   後氏名３")
            .AppendLine(",   後氏名４")
            .AppendLine(",   後氏名５")
            .AppendLine(",   後氏名６")
            .AppendLine(",   後氏名７")
            .AppendLine(",   後氏名８")
            .AppendLine(",   後氏名９")
            .AppendLine(",   後氏名１０")
            .AppendLine(",   後氏名１１")
            .AppendLine(",   後氏名１２")
            .AppendLine(",   後氏名１３")
            .AppendLine(",   後氏名１４")
            .AppendLine(",   後氏名１５")
            .AppendLine(",   後氏名１６")
            .AppendLine(",   後氏名１７")
            .AppendLine(",   後氏名１８")
            .AppendLine(",   後氏名１９")
            .AppendLine(",   後氏名２０")
            .AppendLine(",   後氏名２１")
            .AppendLine(",   後氏名２２")
            .AppendLine(",   後氏名２３")
            .AppendLine(",   後氏名２４")
            .AppendLine(",   後氏名２５")
            .AppendLine(",   後氏名２６")
            .AppendLine(",   後氏名２７")
            .AppendLine(",   後氏名２８")
            .AppendLine(",   後氏名２９")
            .AppendLine(",   後氏名３０")
            .AppendLine(",   後背番号１")
            .AppendLine(",   後背番号２")
            .AppendLine(",   後背番号３")
            .AppendLine(",   後背番号４")
            .AppendLine(",   後背番号５")
            .AppendLine(",   後背番号６")
            .AppendLine(",   後背番号７")
            .AppendLine(",   後背番号８")
            .AppendLine(",   後背番号９")
            .AppendLine(",   後背番号１０")
            .AppendLine(",   後背番号１１")
            .AppendLine(",   後背番号１２")
            .AppendLine(",   後背番号１３")
            .AppendLine(",   後背番号１４")
            .AppendLine(",   後背番号１５")
            .AppendLine(",   後背番号１６")
            .AppendLine(",   後背番号１７")
            .AppendLine(",   後背番号１８")
            .AppendLine(",   後背番号１９")
            .AppendLine(",   後背番号２０")
            .AppendLine(",   後背番号２１")
            .AppendLine(",   後背番号２２")
            .AppendLine(",   後背番号２３")
            .AppendLine(",   後背番号２４")
            .AppendLine(",   後背番号２５")
            .AppendLine(",   後背番号２６")
            .AppendLine(",   後背番号２７")
            .AppendLine(",   後背番号２８")
            .AppendLine(",   後背番号２９")
            .AppendLine(",   後背番号３０")
            .AppendLine(",   後仮名１")
            .AppendLine(",   後仮名２")
            .AppendLine(",   後仮名３")
            .AppendLine(",   後仮名４")
            .AppendLine(",   後仮名５")
            .AppendLine(",   後仮名６")
            .AppendLine(",   後仮名７")
            .AppendLine(",   後仮名８")
            .AppendLine(",   後仮名９")
            .AppendLine(",   後仮名１０")
            .AppendLine(",   後仮名１１")
            .AppendLine(",   後仮名１２")
            .AppendLine(",   後仮名１３")
            .AppendLine(",   後仮名１４")
            .AppendLine(",   後仮名１５")
            .AppendLine(",   後仮名１６")
            .AppendLine(",   後仮名１７")
            .AppendLine(",   後仮名１８")
            .AppendLine(",   後仮名１９")
            .AppendLine(",   後仮名２０")
            .AppendLine(",   後仮名２１")
            .AppendLine(",   後仮名２２")
            .AppendLine(",   後仮名２３")
            .AppendLine(",   後仮名２４")
            .AppendLine(",   後仮名２５")
            .AppendLine(",   後仮名２６")
            .AppendLine(",   後仮名２７")
            .AppendLine(",   後仮名２８")
            .AppendLine(",   後仮名２９")
            .AppendLine(",   後仮名３０")
            .AppendLine("FROM")
            .AppendLine("    T打順表")
            .AppendLine("WHERE")
            ' A row matches when the team sits on the 先 side and the back number appears in any 先
            ' slot, or when the team sits on the 後 side and the number appears in any 後 slot. For
            ' example, with TeamNo 5 and BackNo "18", a row where 後攻チーム番号 is 5 and 後背番号７ is "18"
            ' matches. If team 5 is on the 先 side and "18" appears only in a 後 slot, the row does
            ' not match.
            .AppendLine("    (     先攻チーム番号   = :TeamNo")
            .AppendLine("     AND (    先背番号１   = :BackNo")
            .AppendLine("          OR  先背番号２   = :BackNo")
            .AppendLine("          OR  先背番号３   = :BackNo")
            .AppendLine("          OR  先背番号４   = :BackNo")
            .AppendLine("          OR  先背番号５   = :BackNo")
            .AppendLine("          OR  先背番号６   = :BackNo")
            .AppendLine("          OR  先背番号７   = :BackNo")
            .AppendLine("          OR  先背番号８   = :BackNo")
            .AppendLine("          OR  先背番号９   = :BackNo")
            .AppendLine("          OR  先背番号１０ = :BackNo")
            .AppendLine("          OR  先背番号１１ = :BackNo")
            .AppendLine("          OR  先背番号１２ = :BackNo")
            .AppendLine("          OR  先背番号１３ = :BackNo")
            .AppendLine("          OR  先背番号１４ = :BackNo")
            .AppendLine("          OR  先背番号１５ = :BackNo")
            .AppendLine("          OR  先背番号１６ = :BackNo")
            .AppendLine("          OR  先背番号１７ = :BackNo")
            .AppendLine("          OR  先背番号１８ = :BackNo")
            .AppendLine("          OR  先背番号１９ = :BackNo")
            .AppendLine("          OR  先背番号２０ = :BackNo")
            .AppendLine("          OR  先背番号２１ = :BackNo")
            .AppendLine("          OR  先背番号２２ = :BackNo")
            .AppendLine("          OR  先背番号２３ = :BackNo")
            .AppendLine("          OR  先背番号２４ = :BackNo")
            .AppendLine("          OR  先背番号２５ = :BackNo")
            .AppendLine("          OR  先背番号２６ = :BackNo")
            .AppendLine("          OR  先背番号２７ = :BackNo")
            .AppendLine("          OR  先背番号２８ = :BackNo")
            .AppendLine("          OR  先背番号２９ = :BackNo")
            .AppendLine("          OR  先背番号３０ = :BackNo))")
            ' The outer OR lets one query cover games on either side without a UNION. Each side's
            ' team check is bracketed with its own slot list, so a team number on one side never
            ' pairs with back numbers from the other side.
            .AppendLine("OR  (     後攻チーム番号   = :TeamNo")
            .AppendLine("     AND (    後背番号１   = :BackNo")
            .AppendLine("          OR  後背番号２   = :BackNo")
            .AppendLine("          OR  後背番号３   = :BackNo")
            .AppendLine("          OR  後背番号４   = :BackNo")
            .AppendLine("          OR  後背番号５   = :BackNo")
            .AppendLine("          OR  後背番号６   = :BackNo")
            .AppendLine("          OR  後背番号７   = :BackNo")
            .AppendLine("          OR  後背番号８   = :BackNo")
            .AppendLine("          OR  後背番号９   = :BackNo")
            .AppendLine("          OR  後背番号１０ = :BackNo")
            .AppendLine("          OR  後背番号１１ = :BackNo")
            .AppendLine("          OR  後背番号１２ = :BackNo")
            .AppendLine("          OR  後背番号１３ = :BackNo")
            .AppendLine("          OR  後背番号１４ = :BackNo")
            .AppendLine("          OR  後背番号１５ = :BackNo")
            .AppendLine("          OR  後背番号１６ = :BackNo")
            .AppendLine("          OR  後背番号１７ = :BackNo")
            .AppendLine("          OR  後背番号１８ = :BackNo")
            .AppendLine("          OR  後背番号１９ = :BackNo")
            .AppendLine("          OR  後背番号２０ = :BackNo")
            .AppendLine("          OR  後背番号２１ = :BackNo")
            .AppendLine("          OR  後背番号２２ = :BackNo")
            .AppendLine("          OR  後背番号２３ = :BackNo")
            .AppendLine("          OR  後背番号２４ = :BackNo")
            .AppendLine("          OR  後背番号２５ = :BackNo")
            .AppendLine("          OR  後背番号２６ = :BackNo")
            .AppendLine("          OR  後背番号２７ = :BackNo")
            .AppendLine("          OR  後背番号２８ = :BackNo")
            .AppendLine("          OR  後背番号２９ = :BackNo")
            .AppendLine("          OR  後背番号３０ = :BackNo))")
            ' Rows come back ordered by 試合番号 only. Two rows with the same game number, such as one
            ' game on two dates, have no defined order between them.
            .AppendLine("ORDER BY")
            .AppendLine("    試合番号")
        End With
        ' The result holds one row per matching game row, with all 180 slot columns. Callers still
        ' have to scan the slots to find which position holds the back number.
        Return DoFill(_sql.ToString, _params)

    End Function

    ''' <summary>
    ''' 先攻チーム番号更新処理
    ''' </summary>
    ''' <param name="TeamNoOld">変更前</param>
    ''' <param name="TeamNoNew">変更後</param>
    ''' <returns></returns>
    Friend Function UpdateTeamNoS(ByVal TeamNoOld As Int32, ByVal TeamNoNew As Int32) As Int32
        ' Both values are bound as DbType.Int16 even though the arguments are Int32, which is the
        ' same binding used for team and game numbers in the queries above.
        Dim _params As New FxParameterList
        With _params
            .Add("TeamNoNew", DbType.Int16, TeamNoNew)
            .Add("TeamNoOld", DbType.Int16, TeamNoOld)
        End With

        Dim _sql As New StringBuilder
        With _sql
            ' There is no extra filter, so every row whose 先攻チーム番号 equals TeamNoOld is rewritten
            ' in one statement. The 後攻チーム番号 column is left alone, so changing a team number
            ' everywhere in this table needs this call and UpdateTeamNoK.
            .AppendLine("UPDATE Ｔ打順表 SET")
            .AppendLine("    先攻チーム番号 = :TeamNoNew")
            .AppendLine("WHERE")
            .AppendLine("    先攻チーム番号 = :TeamNoOld")
        End With
        ' Whatever DoUpdate returns is passed straight back. If TeamNoNew already belongs to
        ' another team, the rewritten rows can no longer be told apart from that team's rows by
        ' this column.
        Return DoUpdate(_sql.ToString, _params)

    End Function

    ''' <summary>
    ''' 後攻チーム番号更新処理
    ''' </summary>
    ''' <param name="TeamNoOld">変更前</param>
    ''' <param name="TeamNoNew">変更後</param>
    ''' <returns></returns>
    Friend Function UpdateTeamNoK(ByVal TeamNoOld As Int32, ByVal TeamNoNew As Int32) As Int32
        ' The parameters are built the same way as in UpdateTeamNoS, with the same names, so the
        ' two methods differ only in the column they touch.
        Dim _params As New FxParameterList
        With _params
            .Add("TeamNoNew", DbType.Int16, TeamNoNew)
            .Add("TeamNoOld", DbType.Int16, TeamNoOld)
        End With

        Dim _sql As New StringBuilder
        With _sql
            ' This counterpart of UpdateTeamNoS changes only the 後攻チーム番号 column. A game where the
            ' old team appears on both sides needs both methods before no trace of the old number
            ' remains.
            .AppendLine("UPDATE Ｔ打順表 SET")
            .AppendLine("    後攻チーム番号 = :TeamNoNew")
            .AppendLine("WHERE")
            .AppendLine("    後攻チーム番号 = :TeamNoOld")
        End With
        ' The two updates run as separate DoUpdate calls. Nothing in this class groups them, so a
        ' caller that runs one and then the other sees each take effect on its own.
        Return DoUpdate(_sql.ToString, _params)

    End Function

End Class
