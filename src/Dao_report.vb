''' <summary>
''' Builds Access SQL statements over game, player, team and lifetime-record tables and returns the
''' DataTable that the inherited DoFill yields for each one. Every Friend method assembles one query
''' in a StringBuilder and ends by passing its text to DoFill; the class declares no fields, so
''' nothing carries over between calls. Integer parameters are concatenated straight into the text.
''' String parameters meant as numbers go through ToSqlNumber, text values have their single quotes
''' doubled, and date strings go through ToSqlDate before being wrapped in # literals. Some methods
''' consume earlier results: GetKiroku6gou_4gou and GetKiroku5gou_4gou read the team and game
''' columns that Get_Kiroku4GouData returns, and some methods rewrite empty entries of the lists
''' they receive.
''' </summary>
Public Class Dao_report
    Inherits NC.Fx.Data.FxDao
    ''' <summary>
    ''' Each constructor forwards its argument, if any, to the FxDao constructor with the same
    ''' signature; this class adds no state, so any connection or transaction state belongs to the
    ''' base class.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub

    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

    ''' <summary>
    ''' Parses the text as a signed 64-bit integer under invariant culture and writes it back out,
    ''' so only an optional minus sign and digits reach the SQL. NumberStyles.Integer accepts
    ''' surrounding white space and a leading sign: " 42 " becomes "42" and "+7" becomes "7". Empty,
    ''' non-numeric or decimal text throws FormatException, a value beyond the Long range throws
    ''' OverflowException, and Nothing throws ArgumentNullException, all before any query text is
    ''' used.
    ''' </summary>
    Private Shared Function ToSqlNumber(ByVal value As String) As String
        Return Long.Parse(value, System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Parses the text under invariant-culture rules and re-renders it as year/month/day and
    ''' 24-hour hours:minutes:seconds; the backslashes make "/" and ":" literal characters rather
    ''' than culture separators. Callers wrap the result in # to form a date literal. A value with
    ''' no time part comes out with 00:00:00, and unparseable text throws FormatException before the
    ''' query is built.
    ''' </summary>
    Private Shared Function ToSqlDate(ByVal value As String) As String
        Return DateTime.Parse(value, System.Globalization.CultureInfo.InvariantCulture).ToString("yyyy\/MM\/dd HH\:mm\:ss", System.Globalization.CultureInfo.InvariantCulture)
    End Function


    ''' <summary>
    ''' Returns one row per game from 試合情報 shaped for a report: formatted date and times, both team
    ''' numbers as text with looked-up names, the fourteen per-inning columns for each side, hit and
    ''' error counts, the official fields and the score totals. Columns built from '' carry no data
    ''' here; they only make those column names present in the returned table.
    ''' </summary>
    Friend Function Get_sokuhouData(ByVal gameNo As Integer) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT  DISTINCT")
            .AppendLine(" ''                AS  大会名")
            .AppendLine(" ,S.試合番号 AS 試合番号")
            .AppendLine(" ,FORMAT(S.試合日,'YYYY年MM月DD日') AS 年月日 ")

            ' Access & builds the label around the day number, so 3 gives 第3日; & treats a Null
            ' operand as empty text, so a Null day gives 第日 rather than Null.
            .AppendLine(" ,'第' & S.第　日 & '日' AS 第ｎ節大会")
            .AppendLine(" ,S.第　回戦  AS 第ｎ試合")

            .AppendLine(" ,S.球場名  AS 会場")
            .AppendLine(" ,FORMAT(S.開始時間,'HH時MM分') AS 開始時間 ")
            .AppendLine(" ,FORMAT(S.終了時間,'HH時MM分') AS 終了時間 ")
            .AppendLine(" ,FORMAT(S.中断時間,'HH時間MM分') AS 中断時間 ")
            .AppendLine(" ,FORMAT(S.試合時間,'HH時間MM分') AS 試合時間 ")

            .AppendLine(" ,CSTR(S.先攻チーム番号) AS 先攻チーム番号")
            ' A correlated subquery fetches the team name for the number. A number with no チーム row
            ' yields Null, and the subquery must find at most one row per number for the statement
            ' to run.
            .AppendLine(" ,(SELECT チーム名 FROM チーム WHERE チーム番号 = S.先攻チーム番号) AS 先攻チーム名 ")
            .AppendLine(" ,CSTR(S.後攻チーム番号) AS 後攻チーム番号 ")
            .AppendLine(" ,(SELECT チーム名 FROM チーム WHERE チーム番号 = S.後攻チーム番号) AS 後攻チーム名 ")
            ' Per-inning values for innings 1 to 14 are passed through as stored, first the 先 side
            ' and then the 後 side, and renamed to 先攻n回 and 後攻n回.
            .AppendLine(" ,S.先１		AS 先攻1回 ")
            .AppendLine(" ,S.先２		AS 先攻2回 ")
            .AppendLine(" ,S.先３		AS 先攻3回 ")
            .AppendLine(" ,S.先４		AS 先攻4回 ")
            .AppendLine(" ,S.先５		AS 先攻5回 ")
            .AppendLine(" ,S.先６		AS 先攻6回 ")
            .AppendLine(" ,S.先７		AS 先攻7回 ")
            .AppendLine(" ,S.先８		AS 先攻8回 ")
            .AppendLine(" ,S.先９		AS 先攻9回 ")
            .AppendLine(" ,S.先１０		AS 先攻10回 ")
            .AppendLine(" ,S.先１１		AS 先攻11回 ")
            .AppendLine(" ,S.先１２		AS 先攻12回 ")
            .AppendLine(" ,S.先１３		AS 先攻13回 ")
            .AppendLine(" ,S.先１４		AS 先攻14回 ")
            .AppendLine(" ,S.後１		AS 後攻1回 ")
            .AppendLine(" ,S.後２		AS 後攻2回 ")
            .AppendLine(" ,S.後３		AS 後攻3回 ")
            .AppendLine(" ,S.後４		AS 後攻4回 ")
            .AppendLine(" ,S.後５		AS 後攻5回 ")
            .AppendLine(" ,S.後６		AS 後攻6回 ")
            .AppendLine(" ,S.後７		AS 後攻7回 ")
            .AppendLine(" ,S.後８		AS 後攻8回 ")
            .AppendLine(" ,S.後９		AS 後攻9回 ")
            .AppendLine(" ,S.後１０		AS 後攻10回 ")
            .AppendLine(" ,S.後１１		AS 後攻11回 ")
            .AppendLine(" ,S.後１２		AS 後攻12回 ")
            .AppendLine(" ,S.後１３		AS 後攻13回 ")
            .AppendLine(" ,S.後１４		AS 後攻14回 ")
            ' Null counts become the text "0" and other counts their text form, so these four
            ' columns always hold strings: Null gives "0" and 7 gives "7".
            .AppendLine(" ,IIF(ISNULL(S.先安打)=YES,Cstr(0),Cstr(S.先安打))		AS 先攻安打数 ")
            .AppendLine(" ,IIF(ISNULL(S.後安打)=YES,Cstr(0),Cstr(S.後安打))		AS 後攻安打数 ")
            .AppendLine(" ,IIF(ISNULL(S.先失策)=YES,Cstr(0),Cstr(S.先失策))		AS 先攻失策数 ")
            .AppendLine(" ,IIF(ISNULL(S.後失策)=YES,Cstr(0),Cstr(S.後失策))		AS 後攻失策数 ")

            ' The pitcher, catcher, extra-base hit, review, kana and win/loss columns are emitted
            ' as empty strings; the query reads no source for them.
            .AppendLine(" ,''		AS 先攻投手 ")
            .AppendLine(" ,''		AS 先攻捕手 ")
            .AppendLine(" ,''		AS 先攻本塁打 ")
            .AppendLine(" ,''		AS 先攻三塁打 ")
            .AppendLine(" ,''		AS 先攻二塁打 ")
            .AppendLine(" ,''		AS 後攻投手 ")
            .AppendLine(" ,''		AS 後攻捕手 ")
            .AppendLine(" ,''		AS 後攻本塁打 ")
            .AppendLine(" ,''		AS 後攻三塁打 ")
            .AppendLine(" ,''		AS 後攻二塁打 ")
            .AppendLine(" ,''       AS 戦評タイトル")
            .AppendLine(" ,''       AS 戦評内容")
            .AppendLine(" ,S.球審       AS 球審")
            .AppendLine(" ,''           AS 球審カナ")
            .AppendLine(" ,S.一塁		AS 一塁塁審 ")
            .AppendLine(" ,''           AS 一塁塁審カナ")
            .AppendLine(" ,S.二塁		AS 二塁塁審 ")
            .AppendLine(" ,''           AS 二塁塁審カナ")
            .AppendLine(" ,S.三塁		AS 三塁塁審 ")
            .AppendLine(" ,''           AS 三塁塁審カナ")
            .AppendLine(" ,S.記録		AS 記録員 ")
            .AppendLine(" ,''           AS 記録員カナ")
            .AppendLine(" ,S.天候		AS 放送員 ")
            .AppendLine(" ,''           AS 放送員カナ")
            .AppendLine(" ,S.副審１     AS 副審１")
            .AppendLine(" ,''           AS 副審１カナ")
            .AppendLine(" ,S.副審２     AS 副審２")
            .AppendLine(" ,''           AS 副審２カナ")
            .AppendLine(" ,S.先合計     AS 先攻得点合計")
            .AppendLine(" ,S.後合計     AS 後攻得点合計")
            .AppendLine(" ,S.コールド   AS コメント")
            .AppendLine(" ,''		AS 先勝数 ")
            .AppendLine(" ,''		AS 先敗数 ")
            .AppendLine(" ,''		AS 先分数 ")
            .AppendLine(" ,''		AS 後勝数 ")
            .AppendLine(" ,''		AS 後敗数 ")
            .AppendLine(" ,''		AS 後分数 ")
            .AppendLine(" ,''		AS 先攻勝敗 ")
            .AppendLine(" ,''		AS 後攻勝敗 ")
            .AppendLine(" ,''		AS 会場所在地 ")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 S ")
            ' A gameNo of 0 drops the WHERE clause, so every game is returned. Any other value,
            ' including a negative one, becomes an equality filter, and a number with no game
            ' gives an empty table.
            If gameNo <> 0 Then
                .AppendLine(" WHERE ")
                .AppendLine(" S.試合番号 = " & gameNo)
            End If
            ' Rows come back in ascending game number; DISTINCT removes only rows that are
            ' identical in every selected column.
            .AppendLine(" ORDER BY ")
            .AppendLine(" S.試合番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function
    ''' <summary>
    ''' Has the same column set as Get_sokuhouData, except that the last column is 試合形式 instead of
    ''' 会場所在地. Rows are limited to a range of game numbers.
    ''' </summary>
    Friend Function Get_Kiroku4GouData(ByVal gameNoFrom As Integer, ByVal gameNoTo As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT  DISTINCT")
            .AppendLine(" ''                AS  大会名")
            .AppendLine(" ,S.試合番号 AS 試合番号")
            .AppendLine(" ,FORMAT(S.試合日,'YYYY年MM月DD日') AS 年月日 ")
            .AppendLine(" ,'第' & S.第　日 & '日' AS 第ｎ節大会")
            .AppendLine(" ,S.第　回戦  AS 第ｎ試合")

            .AppendLine(" ,S.球場名  AS 会場")
            .AppendLine(" ,FORMAT(S.開始時間,'HH時MM分') AS 開始時間 ")
            .AppendLine(" ,FORMAT(S.終了時間,'HH時MM分') AS 終了時間 ")
            .AppendLine(" ,FORMAT(S.中断時間,'HH時間MM分') AS 中断時間 ")
            .AppendLine(" ,FORMAT(S.試合時間,'HH時間MM分') AS 試合時間 ")

            .AppendLine(" ,CSTR(S.先攻チーム番号) AS 先攻チーム番号")
            .AppendLine(" ,(SELECT チーム名 FROM チーム WHERE チーム番号 = S.先攻チーム番号) AS 先攻チーム名 ")
            .AppendLine(" ,CSTR(S.後攻チーム番号) AS 後攻チーム番号 ")
            .AppendLine(" ,(SELECT チーム名 FROM チーム WHERE チーム番号 = S.後攻チーム番号) AS 後攻チーム名 ")
            .AppendLine(" ,S.先１		AS 先攻1回 ")
            .AppendLine(" ,S.先２		AS 先攻2回 ")
            .AppendLine(" ,S.先３		AS 先攻3回 ")
            .AppendLine(" ,S.先４		AS 先攻4回 ")
            .AppendLine(" ,S.先５		AS 先攻5回 ")
            .AppendLine(" ,S.先６		AS 先攻6回 ")
            .AppendLine(" ,S.先７		AS 先攻7回 ")
            .AppendLine(" ,S.先８		AS 先攻8回 ")
            .AppendLine(" ,S.先９		AS 先攻9回 ")
            .AppendLine(" ,S.先１０		AS 先攻10回 ")
            .AppendLine(" ,S.先１１		AS 先攻11回 ")
            .AppendLine(" ,S.先１２		AS 先攻12回 ")
            .AppendLine(" ,S.先１３		AS 先攻13回 ")
            .AppendLine(" ,S.先１４		AS 先攻14回 ")
            .AppendLine(" ,S.後１		AS 後攻1回 ")
            .AppendLine(" ,S.後２		AS 後攻2回 ")
            .AppendLine(" ,S.後３		AS 後攻3回 ")
            .AppendLine(" ,S.後４		AS 後攻4回 ")
            .AppendLine(" ,S.後５		AS 後攻5回 ")
            .AppendLine(" ,S.後６		AS 後攻6回 ")
            .AppendLine(" ,S.後７		AS 後攻7回 ")
            .AppendLine(" ,S.後８		AS 後攻8回 ")
            .AppendLine(" ,S.後９		AS 後攻9回 ")
            .AppendLine(" ,S.後１０		AS 後攻10回 ")
            .AppendLine(" ,S.後１１		AS 後攻11回 ")
            .AppendLine(" ,S.後１２		AS 後攻12回 ")
            .AppendLine(" ,S.後１３		AS 後攻13回 ")
            .AppendLine(" ,S.後１４		AS 後攻14回 ")
            .AppendLine(" ,IIF(ISNULL(S.先安打)=YES,Cstr(0),Cstr(S.先安打))		AS 先攻安打数 ")
            .AppendLine(" ,IIF(ISNULL(S.後安打)=YES,Cstr(0),Cstr(S.後安打))		AS 後攻安打数 ")
            .AppendLine(" ,IIF(ISNULL(S.先失策)=YES,Cstr(0),Cstr(S.先失策))		AS 先攻失策数 ")
            .AppendLine(" ,IIF(ISNULL(S.後失策)=YES,Cstr(0),Cstr(S.後失策))		AS 後攻失策数 ")

            .AppendLine(" ,''		AS 先攻投手 ")
            .AppendLine(" ,''		AS 先攻捕手 ")
            .AppendLine(" ,''		AS 先攻本塁打 ")
            .AppendLine(" ,''		AS 先攻三塁打 ")
            .AppendLine(" ,''		AS 先攻二塁打 ")
            .AppendLine(" ,''		AS 後攻投手 ")
            .AppendLine(" ,''		AS 後攻捕手 ")
            .AppendLine(" ,''		AS 後攻本塁打 ")
            .AppendLine(" ,''		AS 後攻三塁打 ")
            .AppendLine(" ,''		AS 後攻二塁打 ")
            .AppendLine(" ,''       AS 戦評タイトル")
            .AppendLine(" ,''       AS 戦評内容")
            .AppendLine(" ,S.球審       AS 球審")
            .AppendLine(" ,''           AS 球審カナ")
            .AppendLine(" ,S.一塁		AS 一塁塁審 ")
            .AppendLine(" ,''           AS 一塁塁審カナ")
            .AppendLine(" ,S.二塁		AS 二塁塁審 ")
            .AppendLine(" ,''           AS 二塁塁審カナ")
            .AppendLine(" ,S.三塁		AS 三塁塁審 ")
            .AppendLine(" ,''           AS 三塁塁審カナ")
            .AppendLine(" ,S.記録		AS 記録員 ")
            .AppendLine(" ,''           AS 記録員カナ")
            .AppendLine(" ,S.天候		AS 放送員 ")
            .AppendLine(" ,''           AS 放送員カナ")

            .AppendLine(" ,S.副審１     AS 副審１")
            .AppendLine(" ,''           AS 副審１カナ")
            .AppendLine(" ,S.副審２     AS 副審２")
            .AppendLine(" ,''           AS 副審２カナ")
            .AppendLine(" ,S.先合計     AS 先攻得点合計")
            .AppendLine(" ,S.後合計     AS 後攻得点合計")
            .AppendLine(" ,S.コールド   AS コメント")
            .AppendLine(" ,''           AS 先勝数")
            .AppendLine(" ,''           AS 先敗数")
            .AppendLine(" ,''           AS 先分数")
            .AppendLine(" ,''           AS 後勝数")
            .AppendLine(" ,''           AS 後敗数")
            .AppendLine(" ,''           AS 後分数")
            .AppendLine(" ,''           AS 先攻勝敗")
            .AppendLine(" ,''           AS 後攻勝敗")
            .AppendLine(" ,''           AS 試合形式")

            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 S ")
            .AppendLine(" WHERE ")
            ' Both bounds are inclusive: 3 and 5 return games 3, 4 and 5. Equal bounds return that
            ' one game, and a from value above the to value matches nothing and yields an empty
            ' table.
            .AppendLine(" S.試合番号 >= " & gameNoFrom)
            .AppendLine(" AND ")
            .AppendLine(" S.試合番号 <= " & gameNoTo)

            .AppendLine(" ORDER BY ")
            .AppendLine(" S.試合番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Has the same columns as Get_Kiroku4GouData but no WHERE clause, so every game in 試合情報 is
    ''' returned in game-number order.
    ''' </summary>
    Friend Function Get_Kiroku4GouData_ALL() As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT  DISTINCT")
            .AppendLine(" ''                AS  大会名")
            .AppendLine(" ,S.試合番号 AS 試合番号")
            .AppendLine(" ,FORMAT(S.試合日,'YYYY年MM月DD日') AS 年月日 ")
            .AppendLine(" ,'第' & S.第　日 & '日' AS 第ｎ節大会")
            .AppendLine(" ,S.第　回戦  AS 第ｎ試合")

            .AppendLine(" ,S.球場名  AS 会場")
            .AppendLine(" ,FORMAT(S.開始時間,'HH時MM分') AS 開始時間 ")
            .AppendLine(" ,FORMAT(S.終了時間,'HH時MM分') AS 終了時間 ")
            .AppendLine(" ,FORMAT(S.中断時間,'HH時間MM分') AS 中断時間 ")
            .AppendLine(" ,FORMAT(S.試合時間,'HH時間MM分') AS 試合時間 ")
            .AppendLine(" ,CSTR(S.先攻チーム番号) AS 先攻チーム番号")
            .AppendLine(" ,(SELECT チーム名 FROM チーム WHERE チーム番号 = S.先攻チーム番号) AS 先攻チーム名 ")
            .AppendLine(" ,CSTR(S.後攻チーム番号) AS 後攻チーム番号 ")
            .AppendLine(" ,(SELECT チーム名 FROM チーム WHERE チーム番号 = S.後攻チーム番号) AS 後攻チーム名 ")
            .AppendLine(" ,S.先１		AS 先攻1回 ")
            .AppendLine(" ,S.先２		AS 先攻2回 ")
            .AppendLine(" ,S.先３		AS 先攻3回 ")
            .AppendLine(" ,S.先４		AS 先攻4回 ")
            .AppendLine(" ,S.先５		AS 先攻5回 ")
            .AppendLine(" ,S.先６		AS 先攻6回 ")
            .AppendLine(" ,S.先７		AS 先攻7回 ")
            .AppendLine(" ,S.先８		AS 先攻8回 ")
            .AppendLine(" ,S.先９		AS 先攻9回 ")
            .AppendLine(" ,S.先１０		AS 先攻10回 ")
            .AppendLine(" ,S.先１１		AS 先攻11回 ")
            .AppendLine(" ,S.先１２		AS 先攻12回 ")
            .AppendLine(" ,S.先１３		AS 先攻13回 ")
            .AppendLine(" ,S.先１４		AS 先攻14回 ")
            .AppendLine(" ,S.後１		AS 後攻1回 ")
            .AppendLine(" ,S.後２		AS 後攻2回 ")
            .AppendLine(" ,S.後３		AS 後攻3回 ")
            .AppendLine(" ,S.後４		AS 後攻4回 ")
            .AppendLine(" ,S.後５		AS 後攻5回 ")
            .AppendLine(" ,S.後６		AS 後攻6回 ")
            .AppendLine(" ,S.後７		AS 後攻7回 ")
            .AppendLine(" ,S.後８		AS 後攻8回 ")
            .AppendLine(" ,S.後９		AS 後攻9回 ")
            .AppendLine(" ,S.後１０		AS 後攻10回 ")
            .AppendLine(" ,S.後１１		AS 後攻11回 ")
            .AppendLine(" ,S.後１２		AS 後攻12回 ")
            .AppendLine(" ,S.後１３		AS 後攻13回 ")
            .AppendLine(" ,S.後１４		AS 後攻14回 ")
            .AppendLine(" ,IIF(ISNULL(S.先安打)=YES,Cstr(0),Cstr(S.先安打))		AS 先攻安打数 ")
            .AppendLine(" ,IIF(ISNULL(S.後安打)=YES,Cstr(0),Cstr(S.後安打))		AS 後攻安打数 ")
            .AppendLine(" ,IIF(ISNULL(S.先失策)=YES,Cstr(0),Cstr(S.先失策))		AS 先攻失策数 ")
            .AppendLine(" ,IIF(ISNULL(S.後失策)=YES,Cstr(0),Cstr(S.後失策))		AS 後攻失策数 ")

            .AppendLine(" ,''		AS 先攻投手 ")
            .AppendLine(" ,''		AS 先攻捕手 ")
            .AppendLine(" ,''		AS 先攻本塁打 ")
            .AppendLine(" ,''		AS 先攻三塁打 ")
            .AppendLine(" ,''		AS 先攻二塁打 ")
            .AppendLine(" ,''		AS 後攻投手 ")
            .AppendLine(" ,''		AS 後攻捕手 ")
            .AppendLine(" ,''		AS 後攻本塁打 ")
            .AppendLine(" ,''		AS 後攻三塁打 ")
            .AppendLine(" ,''		AS 後攻二塁打 ")
            .AppendLine(" ,''       AS 戦評タイトル")
            .AppendLine(" ,''       AS 戦評内容")
            .AppendLine(" ,S.球審       AS 球審")
            .AppendLine(" ,''           AS 球審カナ")
            .AppendLine(" ,S.一塁		AS 一塁塁審 ")
            .AppendLine(" ,''           AS 一塁塁審カナ")
            .AppendLine(" ,S.二塁		AS 二塁塁審 ")
            .AppendLine(" ,''           AS 二塁塁審カナ")
            .AppendLine(" ,S.三塁		AS 三塁塁審 ")
            .AppendLine(" ,''           AS 三塁塁審カナ")
            .AppendLine(" ,S.記録		AS 記録員 ")
            .AppendLine(" ,''           AS 記録員カナ")
            .AppendLine(" ,S.天候		AS 放送員 ")
            .AppendLine(" ,''           AS 放送員カナ")
            .AppendLine(" ,S.副審１     AS 副審１")
            .AppendLine(" ,''           AS 副審１カナ")
            .AppendLine(" ,S.副審２     AS 副審２")
            .AppendLine(" ,''           AS 副審２カナ")
            .AppendLine(" ,S.先合計     AS 先攻得点合計")
            .AppendLine(" ,S.後合計     AS 後攻得点合計")
            .AppendLine(" ,S.コールド   AS コメント")
            .AppendLine(" ,''           AS 先勝数")
            .AppendLine(" ,''           AS 先敗数")
            .AppendLine(" ,''           AS 先分数")
            .AppendLine(" ,''           AS 後勝数")
            .AppendLine(" ,''           AS 後敗数")
            .AppendLine(" ,''           AS 後分数")
            .AppendLine(" ,''           AS 先攻勝敗")
            .AppendLine(" ,''           AS 後攻勝敗")
            .AppendLine(" ,''           AS 試合形式")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 S ")
            .AppendLine(" ORDER BY ")
            .AppendLine(" S.試合番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Reads the 速報 rows of one 区分 for one game, side and team, including the stored 選手名称 text,
    ''' ordered by game, side and 表示順.
    ''' </summary>
    Friend Function Get_Sokuho_Sensyu(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable
        Dim SQL As New System.Text.StringBuilder
        With SQL

            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号")
            .AppendLine(",試合日")
            .AppendLine(",先攻後攻")
            .AppendLine(",チーム番号")
            .AppendLine(",区分")
            .AppendLine(",表示順")
            .AppendLine(",勝敗投手")
            .AppendLine(",本数")
            .AppendLine(",背番号")
            .AppendLine(",選手名称")
            .AppendLine(" FROM ")
            .AppendLine(" 速報 ")
            .AppendLine(" WHERE ")
            ' 区分 is compared as text. Each single quote in kubun is doubled so it stays inside the
            ' literal: a'b becomes 'a''b'.
            .AppendLine(" 区分 =  '" & Replace(kubun, "'", "''") & "'")
            .AppendLine(" AND ")
            ' The three numeric filters go through ToSqlNumber, so a non-integer game, side or
            ' team string throws before DoFill is reached; otherwise the query text holds plain
            ' integers.
            .AppendLine(" 試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 先攻後攻 = " & ToSqlNumber(senkoukoukou))
            .AppendLine(" AND ")
            .AppendLine(" チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",先攻後攻 ")
            .AppendLine(",表示順 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Uses the same filter and order as Get_Sokuho_Sensyu, but 選手名称 is rebuilt from FirstName and
    ''' LastName in the 選手 table instead of the name stored in 速報.
    ''' </summary>
    Friend Function Get_Sokuho_Sensyu_ENG(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable
        Dim SQL As New System.Text.StringBuilder
        With SQL

            .AppendLine(" SELECT ")
            .AppendLine(" A.試合番号")
            .AppendLine(",A.試合日")
            .AppendLine(",A.先攻後攻")
            .AppendLine(",A.チーム番号")
            .AppendLine(",A.区分")
            .AppendLine(",A.表示順")
            .AppendLine(",A.勝敗投手")
            .AppendLine(",A.本数")
            .AppendLine(",A.背番号")
            ' With Access &, a missing 選手 row (both parts Null) gives a single space, and a Null
            ' LastName gives FirstName followed by a space.
            .AppendLine(",B.FirstName & ' ' & B.LastName AS 選手名称")
            .AppendLine(" FROM ")
            .AppendLine(" 速報 A ")
            ' The LEFT OUTER JOIN keeps every filtered 速報 row even when no 選手 row matches. A
            ' player row must match on both back number and team number.
            .AppendLine(" LEFT OUTER JOIN 選手 B  ")
            .AppendLine(" ON  A.背番号     =  B.背番号 ")
            .AppendLine(" AND A.チーム番号 =  B.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" A.区分 =  '" & Replace(kubun, "'", "''") & "'")
            .AppendLine(" AND ")
            .AppendLine(" A.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" A.先攻後攻 = " & ToSqlNumber(senkoukoukou))
            .AppendLine(" AND ")
            .AppendLine(" A.チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" ORDER BY ")
            .AppendLine(" A.試合番号 ")
            .AppendLine(",A.先攻後攻 ")
            .AppendLine(",A.表示順 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Returns one row per player of a team in a game whose extra-base column, chosen by kubun, is
    ''' nonzero. That column is summed into 本数 and the player name comes from the joined 選手 table.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Batter(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 選手成績.試合番号 AS 試合番号")
            .AppendLine(",選手成績.試合日 AS 試合日")
            .AppendLine(",選手成績.チーム番号")
            ' kubun "4", "3" and "2" pick 本塁打, 三塁打 and 二塁打. The same choice is repeated in the
            ' WHERE clause, so for each of these values the summed column and the nonzero filter
            ' refer to the same field.
            Select Case kubun
                Case "4"
                    .AppendLine(",SUM(選手成績.本塁打) AS 本数")
                Case "3"
                    .AppendLine(",SUM(選手成績.三塁打) AS 本数")
                Case "2"
                    .AppendLine(",SUM(選手成績.二塁打) AS 本数")
            End Select
            .AppendLine(",選手成績.背番号 AS 背番号")
            .AppendLine(",選手.選手名 AS 選手名称")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.背番号=選手.背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" WHERE ")
            ' Rows whose selected count is 0 are dropped before grouping. A player therefore
            ' appears only with a nonzero count: rows of 1 and 0 for the same player give 本数 1.
            Select Case kubun
                Case "4"
                    .AppendLine(" 選手成績.本塁打<>0 ")
                Case "3"
                    .AppendLine(" 選手成績.三塁打<>0 ")
                Case "2"
                    .AppendLine(" 選手成績.二塁打<>0 ")
            End Select
            .AppendLine(" AND ")
            ' Only 区分 = 1 rows of 選手成績 are counted.
            .AppendLine(" 区分 = 1")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号 = " & ToSqlNumber(teamno))
            ' Grouping by game, date, team, name and back number collapses a player's several rows
            ' in the game into one summed row.
            .AppendLine(" GROUP BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",試合日 ")
            .AppendLine(",選手成績.チーム番号 ")
            .AppendLine(",選手.選手名 ")
            .AppendLine(",選手成績.背番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' This is the variant of Get_SensyuSeiseki_Batter that builds the name from FirstName and
    ''' LastName; the filters and sums are identical.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Batter_ENGLISH(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 選手成績.試合番号 AS 試合番号")
            .AppendLine(",選手成績.試合日 AS 試合日")
            .AppendLine(",選手成績.チーム番号")
            Select Case kubun
                Case "4"
                    .AppendLine(",SUM(選手成績.本塁打) AS 本数")
                Case "3"
                    .AppendLine(",SUM(選手成績.三塁打) AS 本数")
                Case "2"
                    .AppendLine(",SUM(選手成績.二塁打) AS 本数")
            End Select
            .AppendLine(",選手成績.背番号 AS 背番号")
            .AppendLine(",選手.FirstName & ' ' & 選手.LastName AS 選手名称")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.背番号=選手.背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" WHERE ")
            Select Case kubun
                Case "4"
                    .AppendLine(" 選手成績.本塁打<>0 ")
                Case "3"
                    .AppendLine(" 選手成績.三塁打<>0 ")
                Case "2"
                    .AppendLine(" 選手成績.二塁打<>0 ")
            End Select
            .AppendLine(" AND ")
            .AppendLine(" 区分 = 1")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" GROUP BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",試合日 ")
            .AppendLine(",選手成績.チーム番号 ")
            ' Access requires every non-aggregated select expression to appear in GROUP BY, so the
            ' concatenated name expression is repeated here exactly as selected.
            .AppendLine(",選手.FirstName & ' ' & 選手.LastName ")
            .AppendLine(",選手成績.背番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Lists each 区分 = 2 row of a team in a game, in 記録番号 order, with the player name and a 勝敗投手
    ''' code derived from the 三塁打 and 二塁打 fields. No grouping is applied, so one player can appear
    ''' on several rows.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Pitcher(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 選手成績.試合番号 AS 試合番号")
            .AppendLine(",選手成績.試合日 AS 試合日")
            .AppendLine(",選手成績.チーム番号")
            .AppendLine(",選手成績.背番号 AS 背番号")
            .AppendLine(",選手.選手名 AS 選手名称")
            ' 三塁打 = 1 gives '1'; otherwise 二塁打 = 1 gives '2'; otherwise the code is '0'. A row
            ' with both fields at 1 gets '1' because 三塁打 is tested first. GetKiroku5gou_4gou
            ' totals these same two fields as 勝利数 and 敗戦数.
            .AppendLine(",IIF(選手成績.三塁打=1,'1',IIF(選手成績.二塁打=1,'2','0')) AS 勝敗投手 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.背番号=選手.背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分 = 2")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",記録番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' This is the variant of Get_SensyuSeiseki_Pitcher that builds the name from FirstName and
    ''' LastName; nothing else differs.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Pitcher_ENGLISH(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 選手成績.試合番号 AS 試合番号")
            .AppendLine(",選手成績.試合日 AS 試合日")
            .AppendLine(",選手成績.チーム番号")
            .AppendLine(",選手成績.背番号 AS 背番号")
            .AppendLine(",選手.FirstName & ' ' & 選手.LastName AS 選手名称")
            .AppendLine(",IIF(選手成績.三塁打=1,'1',IIF(選手成績.二塁打=1,'2','0')) AS 勝敗投手 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.背番号=選手.背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分 = 2")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",記録番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Lists a team's 区分 = 1 rows in a game where any position field holds '2', with the joined
    ''' player name, in 記録番号 order.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Catcher(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 選手成績.試合番号 AS 試合番号")
            .AppendLine(",選手成績.試合日 AS 試合日")
            .AppendLine(",選手成績.チーム番号")
            .AppendLine(",選手成績.背番号 AS 背番号")
            .AppendLine(",選手.選手名 AS 選手名称")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.背番号=選手.背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" WHERE ")
            ' The position fields are compared with the text '2', so a row qualifies when at least
            ' one of 位置１, 位置２, 位置３ or 位置END equals it. The parentheses stop the ORs from binding
            ' to the AND conditions that follow.
            .AppendLine(" (選手成績.位置１ ='2' OR 選手成績.位置２ ='2' OR 選手成績.位置３ ='2' OR 選手成績.位置END ='2') ")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = 1")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",記録番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' This is the variant of Get_SensyuSeiseki_Catcher that builds the name from FirstName and
    ''' LastName, with the same filter.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Catcher_ENGLISH(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String) As DataTable

        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 選手成績.試合番号 AS 試合番号")
            .AppendLine(",選手成績.試合日 AS 試合日")
            .AppendLine(",選手成績.チーム番号")
            .AppendLine(",選手成績.背番号 AS 背番号")
            .AppendLine(",選手.FirstName & ' ' & 選手.LastName AS 選手名称")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" 選手 ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.背番号=選手.背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" (選手成績.位置１ ='2' OR 選手成績.位置２ ='2' OR 選手成績.位置３ ='2' OR 選手成績.位置END ='2') ")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = 1")
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.試合番号 = " & ToSqlNumber(gameNo))
            .AppendLine(" AND ")
            .AppendLine(" 選手成績.チーム番号 = " & ToSqlNumber(teamno))
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",記録番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Looks up the kana readings stored in 審判記録員 for one exact name. DISTINCT collapses identical
    ''' readings, while differing readings for the same name come back as separate rows.
    ''' </summary>
    Friend Function Get_sinpan_kirokuin_Kana(ByVal kanjiNM As String) As DataTable
        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT DISTINCT")
            .AppendLine(" 仮名 ")
            .AppendLine(" FROM 審判記録員 ")
            .AppendLine(" WHERE ")
            ' The name is matched as a quoted literal with embedded single quotes doubled; no
            ' match returns an empty table.
            .AppendLine(" 審判・記録員名 ='" & Replace(kanjiNM, "'", "''") & "'")
        End With
        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Game and team numbers are concatenated directly as integers. Every matching 速報 row is
    ''' returned with its review title, text and 特記事項.
    ''' </summary>
    Friend Function GetSenpyo(ByVal gameNo As Integer, ByVal teamNo As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号")
            .AppendLine(",チーム番号")
            .AppendLine(",戦評タイトル")
            .AppendLine(",戦評内容")
            .AppendLine(",特記事項")
            .AppendLine(" FROM ")
            .AppendLine(" 速報 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 試合番号 =" & gameNo)
            .AppendLine(" AND ")
            .AppendLine(" チーム番号 =" & teamNo)
        End With

        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Totals 安打 and 失策 over one team's 区分 = 1 rows in one game. When nothing matches, the grouping
    ''' yields no row at all rather than a row of zeros.
    ''' </summary>
    Friend Function GetSensyuseiseki(ByVal gameNo As Integer, ByVal teamNo As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT ")
            .AppendLine("  試合番号 ")
            .AppendLine(" ,チーム番号 ")
            .AppendLine(" ,SUM(安打) AS 安打 ")
            .AppendLine(" ,SUM(失策) AS 失策 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" WHERE ")
            .AppendLine(" チーム番号 = " & teamNo)
            .AppendLine(" AND ")
            .AppendLine(" 試合番号 = " & gameNo)
            .AppendLine(" AND ")
            .AppendLine(" 区分 = 1")
            .AppendLine(" GROUP BY ")
            .AppendLine("  試合番号 ")
            .AppendLine(" ,チーム番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Aggregates 区分 = 1 rows per team and back number into batting and fielding totals and rates,
    ''' labels each team by its position in teamNo, and sorts teams by that position. teamNo must
    ''' hold at least four entries, because items 0 to 3 are read by index below; a shorter list
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend Function GetKiroku6gou(ByVal teamNo As ArrayList, ByVal iTYPE As String) As DataTable
        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty

        ' The IN filter is built before the Integer.Parse calls below. That order matters because
        ' this loop rewrites empty entries, which those calls then read.
        If teamNo.Count > 0 Then
            SQL2.AppendLine(" AND ")
            SQL2.AppendLine("    選手成績.チーム番号 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                ' An empty entry is replaced by "0" in the caller's own ArrayList; the list object
                ' is shared even though it is passed ByVal. As a result, the Integer.Parse calls
                ' below see "0" instead of failing on empty text.
                If String.IsNullOrEmpty(teamNo(i).ToString) Then
                    teamNo(i) = "0"
                End If
                SQL2.AppendLine(sWork & ToSqlNumber(teamNo(i).ToString))
                sWork = ","
            Next
            SQL2.AppendLine(")")
        End If

        With SQL
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  '' AS 大会名 ")
            .AppendLine(" ,区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            ' With iTYPE "順位", items 0 to 3 map to 優勝, 準優勝, ３位 and ３位, and any other team gets
            ' 代表決定. For teamNo {5, 3, 8, 1}: team 5 is 優勝, team 3 is 準優勝, teams 8 and 1 are ３位,
            ' and team 9 is 代表決定.
            If iTYPE = "順位" Then
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(0).ToString) & ",'優勝'")
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(1).ToString) & ",'準優勝'")
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(2).ToString) & ",'３位'")
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(3).ToString) & ",'３位','代表決定')))) AS 成績")
            Else
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(0).ToString) & ",'代表決定'")
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(1).ToString) & ",'代表決定'")
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(2).ToString) & ",'代表決定'")
                .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(3).ToString) & ",'代表決定','代表決定')))) AS 成績")
            End If
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,'' AS 氏名")
            ' MAX picks one value per group for columns that are not summed. For 位置, each row's
            ' four position fields are joined with spaces and the greatest resulting text is kept.
            .AppendLine(" ,MAX(左) AS 打方 ")
            .AppendLine(" ,MAX(位置１ & ' ' & 位置２ & ' ' & 位置３ & ' ' & 位置END) AS 位置 ")
            .AppendLine(" ,CINT(SUM(打席数)) AS 打席数計 ")
            .AppendLine(" ,CINT(SUM(打数)) AS 打数計 ")
            .AppendLine(" ,CINT(SUM(安打)) AS 安打計 ")
            .AppendLine(" ,CINT(SUM(得点)) AS 得点計 ")
            .AppendLine(" ,CINT(SUM(打点)) AS 打点計 ")
            .AppendLine(" ,CINT(SUM(犠牲打バント)) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(SUM(犠牲打フライ)) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(SUM(四球)) AS 四球計 ")
            .AppendLine(" ,CINT(SUM(死球)) AS 死球計 ")
            .AppendLine(" ,CINT(SUM(三振)) AS 三振計 ")
            .AppendLine(" ,CINT(SUM(盗塁)) AS 盗塁計 ")
            .AppendLine(" ,CINT(SUM(残塁)) AS 残塁計 ")
            .AppendLine(" ,CINT(SUM(打撃妨)) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(SUM(安打)+SUM(四球)+SUM(死球)) AS 出塁計 ")
            ' 打撃率 is 安打 over 打数, guarded for zero: 3 over 10 gives 0.3, and 0 打数 gives 0.0 instead
            ' of a division error.
            .AppendLine(" ,IIF(SUM(打数)=0,0.0,CDBL((SUM(安打)/SUM(打数)))) AS 打撃率 ")
            .AppendLine(" ,CINT(SUM(二塁打)) AS 二塁打計 ")
            .AppendLine(" ,CINT(SUM(三塁打)) AS 三塁打計 ")
            .AppendLine(" ,CINT(SUM(本塁打)) AS 本塁打計 ")
            .AppendLine(" ,CINT(SUM(補殺)) AS 捕殺計 ")
            .AppendLine(" ,CINT(SUM(刺殺)) AS 刺殺計 ")
            .AppendLine(" ,CINT(SUM(失策)) AS 失策計 ")
            ' 出塁率 is (安打 + 四球 + 死球) over (打数 + 四球 + 死球 + 犠牲打フライ). For example, 3, 1, 0 over 10, 1,
            ' 0, 1 gives 4 / 12 ≈ 0.333, and a zero denominator gives 0.0.
            .AppendLine(" ,IIF(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ) = 0,0.0,CDBL((SUM(安打)+SUM(四球)+SUM(死球))/(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ)))) AS 出塁率 ")
            ' 守備率 is (補殺 + 刺殺) over (補殺 + 刺殺 + 失策). For example, 4 and 10 with 1 失策 give 14 / 15 ≈
            ' 0.933, and all zeros give 0.0.
            .AppendLine(" ,IIF(SUM(補殺)+SUM(刺殺)+SUM(失策)=0,0.0,CDBL((SUM(補殺)+SUM(刺殺))/(SUM(補殺)+SUM(刺殺)+SUM(失策)))) AS 守備率 ")
            .AppendLine(" ,CINT(SUM(出場試合)) AS 試合数計 ")
            ' 成績コード repeats the team-position mapping as numbers: items 0 to 3 give 1 to 4, and
            ' every other team gives 5.
            .AppendLine(" ,CINT(IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(0).ToString) & ",1")
            .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(1).ToString) & ",2")
            .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(2).ToString) & ",3")
            .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(3).ToString) & ",4,5)))))  AS 成績コード")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" チーム ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.チーム番号=チーム.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分=1 ")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            .AppendLine(" GROUP BY ")
            .AppendLine("  区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ORDER BY ")
            ' The ORDER BY reuses the position mapping with 99 for other teams. The four listed
            ' teams therefore come first in list order, and the rest follow by numeric team number
            ' and back number.
            .AppendLine("  IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(0).ToString) & ",1")
            .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(1).ToString) & ",2")
            .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(2).ToString) & ",3")
            .AppendLine(" ,IIF(選手成績.チーム番号=" & Integer.Parse(teamNo.Item(3).ToString) & ",4,99))))")
            .AppendLine(" ,CINT(選手成績.チーム番号) ")
            .AppendLine(" ,CINT(背番号) ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Ranks individual batting lines. The inner query produces per-team, per-back-number totals
    ''' like GetKiroku6gou without team labels. The outer query keeps players whose 打席数計 is at least
    ''' kiteidaseki and returns the top 30 by 打撃率.
    ''' </summary>
    Friend Function GetKiroku6gou_2(ByVal kiteidaseki As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder

        With SQL
            ' TOP 30 applies after the outer WHERE and ORDER BY, so the limit counts only
            ' qualifying players in descending 打撃率 order.
            .AppendLine("SELECT TOP 30 * FROM ")
            .AppendLine(" ( ")
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  '' AS 大会名 ")
            .AppendLine(" ,区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,'' AS 成績 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,'' AS 氏名")
            .AppendLine(" ,MAX(左) AS 打方 ")
            .AppendLine(" ,MAX(位置１ & ' ' & 位置２ & ' ' & 位置３ & ' ' & 位置END) AS 位置 ")
            .AppendLine(" ,CINT(SUM(打席数)) AS 打席数計 ")
            .AppendLine(" ,CINT(SUM(打数)) AS 打数計 ")
            .AppendLine(" ,CINT(SUM(安打)) AS 安打計 ")
            .AppendLine(" ,CINT(SUM(得点)) AS 得点計 ")
            .AppendLine(" ,CINT(SUM(打点)) AS 打点計 ")
            .AppendLine(" ,CINT(SUM(犠牲打バント)) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(SUM(犠牲打フライ)) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(SUM(四球)) AS 四球計 ")
            .AppendLine(" ,CINT(SUM(死球)) AS 死球計 ")
            .AppendLine(" ,CINT(SUM(三振)) AS 三振計 ")
            .AppendLine(" ,CINT(SUM(盗塁)) AS 盗塁計 ")
            .AppendLine(" ,CINT(SUM(残塁)) AS 残塁計 ")
            .AppendLine(" ,CINT(SUM(打撃妨)) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(SUM(安打)+SUM(四球)+SUM(死球)) AS 出塁計 ")
            .AppendLine(" ,IIF(SUM(打数)=0,0.0,CDBL((SUM(安打)/SUM(打数)))) AS 打撃率 ")
            .AppendLine(" ,CINT(SUM(二塁打)) AS 二塁打計 ")
            .AppendLine(" ,CINT(SUM(三塁打)) AS 三塁打計 ")
            .AppendLine(" ,CINT(SUM(本塁打)) AS 本塁打計 ")

            .AppendLine(" ,CINT(SUM(補殺)) AS 捕殺計 ")
            .AppendLine(" ,CINT(SUM(刺殺)) AS 刺殺計 ")
            .AppendLine(" ,CINT(SUM(失策)) AS 失策計 ")
            .AppendLine(" ,IIF(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ) = 0,0.0,CDBL((SUM(安打)+SUM(四球)+SUM(死球))/(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ)))) AS 出塁率 ")
            .AppendLine(" ,IIF(SUM(補殺)+SUM(刺殺)+SUM(失策)=0,0.0,CDBL((SUM(補殺)+SUM(刺殺))/(SUM(補殺)+SUM(刺殺)+SUM(失策)))) AS 守備率 ")
            .AppendLine(" ,SUM(出場試合) AS 試合数計 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" チーム ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.チーム番号=チーム.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分=1 ")
            .AppendLine(" GROUP BY ")
            .AppendLine("  区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine("  CINT(選手成績.チーム番号) ")
            .AppendLine(" ,CINT(背番号) ")
            ' The final row order comes from the outer ORDER BY below, not from the ORDER BY
            ' inside the derived table.
            .AppendLine(" ) ")
            .AppendLine(" WHERE ")
            ' The threshold is compared with the derived table's 打席数計 alias; a kiteidaseki of 0
            ' keeps every player with a non-negative total.
            .AppendLine(" 打席数計 >= " & kiteidaseki)

            .AppendLine(" ORDER BY ")
            .AppendLine(" 打撃率 DESC")
        End With

        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Returns per-player, per-game batting totals, restricted to the team/game pairs listed in a
    ''' DataTable. The table needs 先攻チーム番号, 後攻チーム番号 and 試合番号 columns, the layout Get_Kiroku4GouData
    ''' returns.
    ''' </summary>
    Friend Function GetKiroku6gou_4gou(ByVal teamNo As DataTable) As DataTable
        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty

        SQL2.AppendLine(" AND ")
        ' Each pair is matched as text. On the SQL side the row's team number and game number are
        ' joined with '-', and the strings built below use the same form.
        SQL2.AppendLine("    選手成績.チーム番号 &  '-'  & 選手成績.試合番号 IN(")
        For i As Integer = 0 To teamNo.Rows.Count - 1
            ' Each game row contributes two keys, one per side: teams 5 and 7 in game 12 add
            ' '5-12' and '7-12'. sWork is empty only before the first key, so every later key
            ' starts with a comma.
            SQL2.AppendLine(sWork & "'" & teamNo.Rows(i)("先攻チーム番号").ToString & "-" & teamNo.Rows(i)("試合番号").ToString & "'")
            sWork = ","

            SQL2.AppendLine(sWork & "'" & teamNo.Rows(i)("後攻チーム番号").ToString & "-" & teamNo.Rows(i)("試合番号").ToString & "'")
            sWork = ","
        Next
        SQL2.AppendLine(")")

        With SQL
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  '' AS 大会名 ")
            .AppendLine(" ,区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,''      AS 成績")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,'' AS 氏名")
            ' 試合番号 is both selected and grouped, giving one row per player per game instead of one
            ' row per player.
            .AppendLine(" ,CINT(選手成績.試合番号) AS 試合番号")
            .AppendLine(" ,MAX(左) AS 打方 ")
            .AppendLine(" ,MAX(位置１ & ' ' & 位置２ & ' ' & 位置３ & ' ' & 位置END) AS 位置 ")
            .AppendLine(" ,CINT(SUM(打席数)) AS 打席数計 ")
            .AppendLine(" ,CINT(SUM(打数)) AS 打数計 ")
            .AppendLine(" ,CINT(SUM(安打)) AS 安打計 ")
            .AppendLine(" ,CINT(SUM(得点)) AS 得点計 ")
            .AppendLine(" ,CINT(SUM(打点)) AS 打点計 ")
            .AppendLine(" ,CINT(SUM(犠牲打バント)) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(SUM(犠牲打フライ)) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(SUM(四球)) AS 四球計 ")
            .AppendLine(" ,CINT(SUM(死球)) AS 死球計 ")
            .AppendLine(" ,CINT(SUM(三振)) AS 三振計 ")
            .AppendLine(" ,CINT(SUM(盗塁)) AS 盗塁計 ")
            .AppendLine(" ,CINT(SUM(残塁)) AS 残塁計 ")
            .AppendLine(" ,CINT(SUM(打撃妨)) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(SUM(安打)+SUM(四球)+SUM(死球)) AS 出塁計 ")
            .AppendLine(" ,IIF(SUM(打数)=0,0.0,CDBL((SUM(安打)/SUM(打数)))) AS 打撃率 ")
            .AppendLine(" ,CINT(SUM(二塁打)) AS 二塁打計 ")
            .AppendLine(" ,CINT(SUM(三塁打)) AS 三塁打計 ")
            .AppendLine(" ,CINT(SUM(本塁打)) AS 本塁打計 ")
            .AppendLine(" ,CINT(SUM(補殺)) AS 捕殺計 ")
            .AppendLine(" ,CINT(SUM(刺殺)) AS 刺殺計 ")
            .AppendLine(" ,CINT(SUM(失策)) AS 失策計 ")
            .AppendLine(" ,IIF(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ) = 0,0.0,CDBL((SUM(安打)+SUM(四球)+SUM(死球))/(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ)))) AS 出塁率 ")
            .AppendLine(" ,IIF(SUM(補殺)+SUM(刺殺)+SUM(失策)=0,0.0,CDBL((SUM(補殺)+SUM(刺殺))/(SUM(補殺)+SUM(刺殺)+SUM(失策)))) AS 守備率 ")
            .AppendLine(" ,CINT(SUM(出場試合)) AS 試合数計 ")
            ' 成績コード is a constant 0 here; the column only keeps the layout of GetKiroku6gou.
            .AppendLine(" ,CINT(0)  AS 成績コード")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" チーム ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.チーム番号=チーム.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分=1 ")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            .AppendLine(" GROUP BY ")
            .AppendLine("  区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,試合番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine("  CINT(選手成績.チーム番号) ")
            .AppendLine(" ,CINT(背番号) ")

        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Returns per-pitcher, per-game totals for 区分 = 2 rows of the team/game pairs in the
    ''' DataTable, using the same key building as GetKiroku6gou_4gou. Each row carries team rank and
    ''' name, the joined player name, a 防御率 rate and a win rate.
    ''' </summary>
    Friend Function GetKiroku5gou_4gou(ByRef teamNo As DataTable) As DataTable
        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty

        SQL2.AppendLine(" AND ")
        SQL2.AppendLine("    選手成績.チーム番号 &  '-'  & 選手成績.試合番号 IN(")
        For i As Integer = 0 To teamNo.Rows.Count - 1
            SQL2.AppendLine(sWork & "'" & teamNo.Rows(i)("先攻チーム番号").ToString & "-" & teamNo.Rows(i)("試合番号").ToString & "'")
            sWork = ","

            SQL2.AppendLine(sWork & "'" & teamNo.Rows(i)("後攻チーム番号").ToString & "-" & teamNo.Rows(i)("試合番号").ToString & "'")
            sWork = ","
        Next
        SQL2.AppendLine(")")

        With SQL
            .AppendLine("SELECT DISTINCTROW")
            ' The 大会名 column comes from a subquery over the 大会名 table wrapped in MAX, so every row
            ' carries the same value.
            .AppendLine("    MAX(SELECT 大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   チーム.順位")
            .AppendLine(",   チーム.チーム番号")
            .AppendLine(",   チーム.チーム名")
            ' 投方 is 'L' when any row of the group has 左 equal to ○ or L, otherwise a single space;
            ' MAX prefers 'L' because it sorts above the space.
            .AppendLine(",   MAX(IIF(選手成績.左=""○"",""L"",IIF(選手成績.左=""L"",""L"","" ""))) AS 投方")
            .AppendLine(",   選手.選手名 AS 氏名")
            .AppendLine(",   MAX(選手.背番号) AS 背番号")

            ' The 選手成績 fields are reused under pitching aliases. 補殺 is totalled as 回数, 刺殺 as ｎ
            ' (Null counted as 0), 打点 as 自責点, 三塁打 and 二塁打 as 勝利数 and 敗戦数, and so on down to 盗塁 as
            ' 投球数.
            .AppendLine(", 	 SUM(選手成績.補殺) AS 回数　投球")
            .AppendLine(", 	 SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])) AS ｎ　投球")
            .AppendLine(", 	 SUM(選手成績.打席数) AS 打者")
            .AppendLine(", 	 SUM(選手成績.打数) AS 打数")
            .AppendLine(", 	 SUM(選手成績.安打) AS 被安打")
            .AppendLine(", 	 SUM(選手成績.得点) AS 失点")
            .AppendLine(", 	 SUM(選手成績.打点) AS 自責点")
            .AppendLine(", 	 SUM(選手成績.犠牲打バント) AS 被犠牲打バント")
            .AppendLine(", 	 SUM(選手成績.犠牲打フライ) AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(選手成績.四球) AS 与四球")
            .AppendLine(", 	 SUM(選手成績.死球) AS 与死球")
            .AppendLine(", 	 SUM(選手成績.三振) AS 奪三振")
            .AppendLine(", 	 SUM(選手成績.本塁打) AS 被本塁打")
            .AppendLine(", 	 SUM(選手成績.打撃妨) AS 打撃妨害")
            .AppendLine(", 	 SUM(選手成績.失策) AS 暴投")
            .AppendLine(", 	 SUM(選手成績.残塁) AS 不正投球")
            .AppendLine(", 	 SUM(選手成績.盗塁) AS 投球数")

            ' 防御率 = 打点 / (補殺 + 刺殺 / 3) × 7, with Null 刺殺 treated as 0 and 0 returned when 補殺 + 刺殺
            ' is 0. For example, 打点 2, 補殺 6 and 刺殺 1 give 2 / 6.333 × 7 ≈ 2.21.
            .AppendLine(",   IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7) AS 防御率")
            .AppendLine(", 	 SUM(選手成績.三塁打) AS 勝利数")
            .AppendLine(", 	 SUM(選手成績.二塁打) AS 敗戦数")
            ' 勝利率 = 三塁打 / (三塁打 + 二塁打), or 0 when both are 0: totals of 3 and 1 give 0.75.
            .AppendLine(", 	IIF((SUM(選手成績.三塁打)+SUM(選手成績.二塁打))=0,0, SUM(選手成績.三塁打)/(SUM(選手成績.三塁打)+SUM(選手成績.二塁打))) AS 勝利率")
            .AppendLine(", 	 SUM(選手成績.出場試合) AS 試合数")
            .AppendLine(" ,CINT(選手成績.試合番号) AS 試合番号")



            .AppendLine("FROM")
            .AppendLine("	 (選手成績")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 チーム")
            .AppendLine("ON")
            .AppendLine("	 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 選手")
            .AppendLine("ON")
            .AppendLine("	 (選手成績.背番号 = 選手.背番号)")
            .AppendLine("AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("WHERE")
            .AppendLine("    選手成績.区分=2")


            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If

            .AppendLine("GROUP BY")
            .AppendLine(" 	 チーム.順位")
            .AppendLine(",	 チーム.チーム番号")
            .AppendLine(",	 チーム.チーム名")
            .AppendLine(", 	 選手.選手名")
            .AppendLine(" ,  試合番号 ")
            .AppendLine("ORDER BY")
            ' Teams with 順位 0 sort as 99, after ranks below 99. Within a team, pitchers with the
            ' larger 補殺 total come first, and ties fall back to the 防御率 expression, ascending.
            .AppendLine(" 	 IIF([チーム].[順位]=0,99,[チーム].[順位])")
            .AppendLine(",	 チーム.チーム番号")
            .AppendLine(", 	 チーム.チーム名")
            .AppendLine(",   SUM(選手成績.補殺) DESC")
            .AppendLine(", 	 IIF(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]))=0,0,SUM([選手成績].[打点])/(SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])/3))*7)")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Returns per-team, per-back-number batting totals and rates for the listed teams. Zeroed
    ''' 試合数計, 成績コード, 登録試合数 and 試合番号 columns and an empty タイトル pad it so its columns line up with
    ''' Get_Team_SENSHU. Unlike GetKiroku6gou it reads no teamNo item by index, so an empty list
    ''' simply removes the team filter.
    ''' </summary>
    Friend Function GetDageki_Syubi_Team(ByVal teamNo As ArrayList) As DataTable

        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty

        If teamNo.Count > 0 Then
            SQL2.AppendLine(" AND ")
            SQL2.AppendLine("    選手成績.チーム番号 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                ' Empty entries become "0" in the caller's list before reaching ToSqlNumber, which
                ' would throw on empty text.
                If String.IsNullOrEmpty(teamNo(i).ToString) Then
                    teamNo(i) = "0"
                End If
                SQL2.AppendLine(sWork & ToSqlNumber(teamNo(i).ToString))
                sWork = ","
            Next
            SQL2.AppendLine(")")
        End If

        With SQL

            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  '' AS 大会名 ")
            .AppendLine(" ,区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,'' AS 成績 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,'' AS 氏名")
            .AppendLine(" ,MAX(左) AS 打方 ")
            .AppendLine(" ,MAX(位置１ & ' ' & 位置２ & ' ' & 位置３ & ' ' & 位置END) AS 位置 ")
            .AppendLine(" ,CINT(SUM(打席数)) AS 打席数計 ")
            .AppendLine(" ,CINT(SUM(打数)) AS 打数計 ")
            .AppendLine(" ,CINT(SUM(安打)) AS 安打計 ")
            .AppendLine(" ,CINT(SUM(得点)) AS 得点計 ")
            .AppendLine(" ,CINT(SUM(打点)) AS 打点計 ")
            .AppendLine(" ,CINT(SUM(犠牲打バント)) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(SUM(犠牲打フライ)) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(SUM(四球)) AS 四球計 ")
            .AppendLine(" ,CINT(SUM(死球)) AS 死球計 ")
            .AppendLine(" ,CINT(SUM(三振)) AS 三振計 ")
            .AppendLine(" ,CINT(SUM(盗塁)) AS 盗塁計 ")
            .AppendLine(" ,CINT(SUM(残塁)) AS 残塁計 ")
            .AppendLine(" ,CINT(SUM(打撃妨)) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(SUM(安打)+SUM(四球)+SUM(死球)) AS 出塁計 ")
            .AppendLine(" ,IIF(SUM(打数)=0,0.0,CDBL((SUM(安打)/SUM(打数)))) AS 打撃率 ")
            .AppendLine(" ,CINT(SUM(二塁打)) AS 二塁打計 ")
            .AppendLine(" ,CINT(SUM(三塁打)) AS 三塁打計 ")
            .AppendLine(" ,CINT(SUM(本塁打)) AS 本塁打計 ")

            .AppendLine(" ,CINT(SUM(補殺)) AS 捕殺計 ")
            .AppendLine(" ,CINT(SUM(刺殺)) AS 刺殺計 ")
            .AppendLine(" ,CINT(SUM(失策)) AS 失策計 ")
            .AppendLine(" ,IIF(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ) = 0,0.0,CDBL((SUM(安打)+SUM(四球)+SUM(死球))/(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ)))) AS 出塁率 ")
            .AppendLine(" ,IIF(SUM(補殺)+SUM(刺殺)+SUM(失策)=0,0.0,CDBL((SUM(補殺)+SUM(刺殺))/(SUM(補殺)+SUM(刺殺)+SUM(失策)))) AS 守備率 ")
            ' 試合数計 is a constant 0 here rather than a sum of 出場試合.
            .AppendLine(" ,CINT(0) AS 試合数計 ")
            .AppendLine(" ,CINT(0) AS 成績コード ")
            .AppendLine(" ,CINT(0) AS 登録試合数 ")
            .AppendLine(" ,''       AS タイトル")
            .AppendLine(" ,CINT(0)  AS 試合番号")

            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" チーム ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.チーム番号=チーム.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分=1 ")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            .AppendLine(" GROUP BY ")
            .AppendLine("  区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine("  CINT(選手成績.チーム番号) ")
            .AppendLine(" ,CINT(背番号) ")
        End With
        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Returns per-pitcher totals across all games for the listed teams (区分 = 2), with the same
    ''' pitching aliases as GetKiroku5gou_4gou plus a numeric SORT背番号. Rows are grouped by team and
    ''' player name, not by game.
    ''' </summary>
    Friend Function GetTousyu_Kiroku_Team(ByRef teamNo As ArrayList) As DataTable

        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty

        If teamNo.Count > 0 Then
            SQL2.AppendLine(" AND ")
            SQL2.AppendLine("    選手成績.チーム番号 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                ' Empty entries are skipped rather than replaced, and the caller's list is left
                ' unchanged. sWork becomes a comma only after the first number is written.
                If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                    SQL2.AppendLine(sWork & ToSqlNumber(teamNo(i).ToString))
                    sWork = ","
                End If

            Next
            SQL2.AppendLine(")")
        End If

        With SQL

            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    MAX(SELECT 大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   CINT(チーム.チーム番号) AS チーム番号 ")
            .AppendLine(",   チーム.順位")
            .AppendLine(",   チーム.チーム名")
            .AppendLine(",   MAX(IIF(選手成績.左=""○"",""L"",IIF(選手成績.左=""L"",""L"","" ""))) AS 投方")
            .AppendLine(",   選手.選手名 AS 氏名")
            .AppendLine(",   MAX(選手.背番号) AS 背番号")

            .AppendLine(", 	 SUM(選手成績.補殺) AS 回数　投球")
            .AppendLine(", 	 SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])) AS ｎ　投球")
            .AppendLine(", 	 SUM(選手成績.打席数) AS 打者")
            .AppendLine(", 	 SUM(選手成績.打数) AS 打数")
            .AppendLine(", 	 SUM(選手成績.安打) AS 被安打")
            .AppendLine(", 	 SUM(選手成績.得点) AS 失点")
            .AppendLine(", 	 SUM(選手成績.打点) AS 自責点")
            .AppendLine(", 	 SUM(選手成績.犠牲打バント) AS 被犠牲打バント")
            .AppendLine(", 	 SUM(選手成績.犠牲打フライ) AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(選手成績.四球) AS 与四球")
            .AppendLine(", 	 SUM(選手成績.死球) AS 与死球")
            .AppendLine(", 	 SUM(選手成績.三振) AS 奪三振")
            .AppendLine(", 	 SUM(選手成績.本塁打) AS 被本塁打")
            .AppendLine(", 	 SUM(選手成績.打撃妨) AS 打撃妨害")
            .AppendLine(", 	 SUM(選手成績.失策) AS 暴投")
            .AppendLine(", 	 SUM(選手成績.残塁) AS 不正投球")
            .AppendLine(", 	 SUM(選手成績.盗塁) AS 投球数")

            ' This is algebraically the same rate as in GetKiroku5gou_4gou: (打点 × 21) / ((補殺 + 刺殺
            ' / 3) × 3) equals 打点 × 7 / (補殺 + 刺殺 / 3). So 打点 2, 補殺 6 and 刺殺 1 again give 42 / 19 ≈
            ' 2.21.
            .AppendLine(", 	 IIF( (SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])))=0,0,(SUM([選手成績].[打点]) * 7 * 3)/   ((SUM([選手成績].[補殺]) + SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]) / 3) ) * 3) ) AS 防御率")

            .AppendLine(", 	 SUM(選手成績.三塁打) AS 勝利数")
            .AppendLine(", 	 SUM(選手成績.二塁打) AS 敗戦数")
            .AppendLine(", 	 IIF( (SUM(選手成績.三塁打) + SUM(選手成績.二塁打))=0,0,CDBL(SUM(選手成績.三塁打)/(SUM(選手成績.三塁打) + SUM(選手成績.二塁打)))) AS 勝利率")

            .AppendLine(", 	 SUM(選手成績.出場試合) AS 試合数")
            .AppendLine(",   CINT(0) AS 登録試合数 ")
            .AppendLine(" ,''       AS タイトル")
            .AppendLine(" ,CINT(0)  AS 試合番号")
            ' CINT of the back number gives a numeric copy for sorting, since sorting the text 背番号
            ' would put "10" before "2".
            .AppendLine(" ,   MAX(CINT(選手.背番号)) AS SORT背番号")
            .AppendLine("FROM")
            .AppendLine("	 (選手成績")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 チーム")
            .AppendLine("ON")
            .AppendLine("	 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 選手")
            .AppendLine("ON")
            .AppendLine("	 (選手成績.背番号 = 選手.背番号)")
            .AppendLine("AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("WHERE")
            .AppendLine("    選手成績.区分=2")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If

            .AppendLine("GROUP BY")
            .AppendLine(" 	 チーム.チーム番号")
            .AppendLine(",	 チーム.順位")
            .AppendLine(",	 チーム.チーム名")
            .AppendLine(", 	 選手.選手名")
            .AppendLine("ORDER BY")
            ' Rows sort by raw 順位 (0 is not remapped here), then team name, then the larger 補殺
            ' total first, then the rate ascending.
            .AppendLine("	 チーム.順位")
            .AppendLine(", 	 チーム.チーム名")
            .AppendLine(", 	 SUM(選手成績.補殺) DESC")
            .AppendLine(", 	 IIF( (SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])))=0,0,(SUM([選手成績].[打点]) * 7 * 3)/   ((SUM([選手成績].[補殺]) + SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]) / 3) ) * 3) )")
        End With
        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Returns per-player, per-game batting totals for 区分 = 1 rows, optionally limited to a team
    ''' list and to team-game keys. SORT_ORDER holds each group's smallest 記録番号.
    ''' </summary>
    Friend Function GetDageki_Syubi_Game(ByVal teamNo As ArrayList _
                               , ByVal gameNo As Integer _
                               , ByVal teamNo_GameNo As ArrayList) As DataTable

        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim SQL3 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty
        Dim sWork2 As String = String.Empty

        If teamNo.Count > 0 Then
            SQL2.AppendLine(" AND ")
            SQL2.AppendLine("    選手成績.チーム番号 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                If String.IsNullOrEmpty(teamNo(i).ToString) Then
                    teamNo(i) = "0"
                End If
                SQL2.AppendLine(sWork & ToSqlNumber(teamNo(i).ToString))
                sWork = ","
            Next
            SQL2.AppendLine(")")
        End If

        ' teamNo_GameNo entries are compared with 選手成績.チーム番号 & '-' & 試合番号, so they must be written
        ' the same way, e.g. "5-12". Empty entries are replaced by "0" in the caller's list, and
        ' single quotes are doubled.
        If teamNo_GameNo.Count > 0 Then
            SQL3.AppendLine(" AND ")
            SQL3.Append("    選手成績.チーム番号 & '-' & 試合番号 IN(")
            For i As Integer = 0 To teamNo_GameNo.Count - 1
                If String.IsNullOrEmpty(teamNo_GameNo(i).ToString) Then
                    teamNo_GameNo(i) = "0"
                End If
                ' AppendLine(sWork2) writes the separator and a line break before each quoted key.
                ' The first key follows a bare line break, and each later key follows a comma and
                ' a line break.
                SQL3.AppendLine(sWork2)
                SQL3.Append("'" & teamNo_GameNo(i).ToString.Replace("'", "''") & "'")
                sWork2 = ","
            Next
            SQL3.Append(")")
        End If

        With SQL
            .AppendLine(" SELECT DISTINCTROW ")
            ' CLNG turns 記録番号 into a number before MIN, so SORT_ORDER is the numerically smallest
            ' record number in the group: "9" ranks before "10".
            .AppendLine("  MIN(CLNG(選手成績.記録番号)) AS SORT_ORDER")
            .AppendLine(" , '' AS 大会名 ")
            .AppendLine(" ,区分 ")
            .AppendLine(" ,CINT(選手成績.試合番号) AS 試合番号 ")
            .AppendLine(" ,'' AS 試合日 ")
            .AppendLine(" ,CINT(選手成績.チーム番号) AS チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,'' AS 成績 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,'' AS 氏名")
            .AppendLine(" ,MAX(左) AS 打方 ")
            .AppendLine(" ,MAX(位置１ & ' ' & 位置２ & ' ' & 位置３ & ' ' & 位置END) AS 位置 ")
            .AppendLine(" ,CINT(SUM(打席数)) AS 打席数計 ")
            .AppendLine(" ,CINT(SUM(打数)) AS 打数計 ")
            .AppendLine(" ,CINT(SUM(安打)) AS 安打計 ")
            .AppendLine(" ,CINT(SUM(得点)) AS 得点計 ")
            .AppendLine(" ,CINT(SUM(打点)) AS 打点計 ")
            .AppendLine(" ,CINT(SUM(犠牲打バント)) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(SUM(犠牲打フライ)) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(SUM(四球)) AS 四球計 ")
            .AppendLine(" ,CINT(SUM(死球)) AS 死球計 ")
            .AppendLine(" ,CINT(SUM(三振)) AS 三振計 ")
            .AppendLine(" ,CINT(SUM(盗塁)) AS 盗塁計 ")
            .AppendLine(" ,CINT(SUM(残塁)) AS 残塁計 ")
            .AppendLine(" ,CINT(SUM(打撃妨)) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(SUM(安打)+SUM(四球)+SUM(死球)) AS 出塁計 ")
            .AppendLine(" ,IIF(SUM(打数)=0,0.0,CDBL((SUM(安打)/SUM(打数)))) AS 打撃率 ")
            .AppendLine(" ,CINT(SUM(二塁打)) AS 二塁打計 ")
            .AppendLine(" ,CINT(SUM(三塁打)) AS 三塁打計 ")
            .AppendLine(" ,CINT(SUM(本塁打)) AS 本塁打計 ")
            .AppendLine(" ,CINT(SUM(補殺)) AS 捕殺計 ")
            .AppendLine(" ,CINT(SUM(刺殺)) AS 刺殺計 ")
            .AppendLine(" ,CINT(SUM(失策)) AS 失策計 ")
            .AppendLine(" ,IIF(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ) = 0,0.0,CDBL((SUM(安打)+SUM(四球)+SUM(死球))/(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ)))) AS 出塁率 ")
            .AppendLine(" ,IIF(SUM(補殺)+SUM(刺殺)+SUM(失策)=0,0.0,CDBL((SUM(補殺)+SUM(刺殺))/(SUM(補殺)+SUM(刺殺)+SUM(失策)))) AS 守備率 ")
            .AppendLine(" ,CINT(SUM(出場試合)) AS 試合数計 ")
            .AppendLine(" ,CINT(0) AS 成績コード ")
            .AppendLine(" ,''       AS タイトル")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" チーム ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.チーム番号=チーム.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分=1 ")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            If SQL3.Length > 0 Then
                .AppendLine(SQL3.ToString)
            End If
            .AppendLine(" GROUP BY ")
            .AppendLine("  区分 ")
            ' Grouping includes 試合番号, so one row is returned per player per game. The ORDER BY
            ' sorts by team, then by game.
            .AppendLine(" ,試合番号")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine("  CINT(選手成績.チーム番号) ")
            .AppendLine(",  CINT(試合番号) ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' This is the pitching counterpart of GetDageki_Syubi_Game. It groups 区分 = 2 rows per game,
    ''' team and player name with the pitching aliases, applies the same optional team and key
    ''' filters, and takes SORT_ORDER from the smallest record number.
    ''' </summary>
    Friend Function GetTousyu_Kiroku_Game(ByRef teamNo As ArrayList _
                                , ByVal gameNo As Integer _
                                , ByVal teamNo_GameNo As ArrayList) As DataTable

        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim SQL3 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty
        Dim sWork2 As String = String.Empty


        If teamNo.Count > 0 Then
            SQL2.AppendLine(" AND ")
            SQL2.AppendLine("    選手成績.チーム番号 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                ' As in GetTousyu_Kiroku_Team, empty team entries are skipped. The key list below
                ' still rewrites its empty entries to "0".
                If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                    SQL2.AppendLine(sWork & ToSqlNumber(teamNo(i).ToString))
                    sWork = ","
                End If

            Next
            SQL2.AppendLine(")")
        End If

        If teamNo_GameNo.Count > 0 Then
            SQL3.AppendLine(" AND ")
            SQL3.Append("    選手成績.チーム番号 & '-' & 試合番号 IN(")
            For i As Integer = 0 To teamNo_GameNo.Count - 1
                If String.IsNullOrEmpty(teamNo_GameNo(i).ToString) Then
                    teamNo_GameNo(i) = "0"
                End If
                SQL3.AppendLine(sWork2)
                SQL3.Append("'" & teamNo_GameNo(i).ToString.Replace("'", "''") & "'")
                sWork2 = ","
            Next
            SQL3.Append(")")
        End If

        With SQL
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("  MIN(CLNG(選手成績.記録番号)) AS SORT_ORDER")
            .AppendLine(",   MAX(SELECT 大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   CINT(選手成績.試合番号) AS 試合番号")
            .AppendLine(",   '' AS 試合日")
            .AppendLine(",   チーム.順位")
            .AppendLine(",   チーム.チーム名")
            .AppendLine(",   MAX(IIF(選手成績.左=""○"",""L"",IIF(選手成績.左=""L"",""L"","" ""))) AS 投方")
            .AppendLine(",   選手.選手名 AS 氏名")
            .AppendLine(",   MAX(選手.背番号) AS 背番号")

            .AppendLine(", 	 SUM(選手成績.補殺) AS 回数　投球")
            .AppendLine(", 	 SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])) AS ｎ　投球")
            .AppendLine(", 	 SUM(選手成績.打席数) AS 打者")
            .AppendLine(", 	 SUM(選手成績.打数) AS 打数")
            .AppendLine(", 	 SUM(選手成績.安打) AS 被安打")
            .AppendLine(", 	 SUM(選手成績.得点) AS 失点")
            .AppendLine(", 	 SUM(選手成績.打点) AS 自責点")
            .AppendLine(", 	 SUM(選手成績.犠牲打バント) AS 被犠牲打バント")
            .AppendLine(", 	 SUM(選手成績.犠牲打フライ) AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(選手成績.四球) AS 与四球")
            .AppendLine(", 	 SUM(選手成績.死球) AS 与死球")
            .AppendLine(", 	 SUM(選手成績.三振) AS 奪三振")
            .AppendLine(", 	 SUM(選手成績.本塁打) AS 被本塁打")
            .AppendLine(", 	 SUM(選手成績.打撃妨) AS 打撃妨害")
            .AppendLine(", 	 SUM(選手成績.失策) AS 暴投")
            .AppendLine(", 	 SUM(選手成績.残塁) AS 不正投球")
            .AppendLine(", 	 SUM(選手成績.盗塁) AS 投球数")

            .AppendLine(", 	 IIF( (SUM([選手成績].[補殺])+SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺])))=0,0,(SUM([選手成績].[打点]) * 7 * 3)/   ((SUM([選手成績].[補殺]) + SUM(IIF(ISNULL([選手成績].[刺殺])=YES,0,[選手成績].[刺殺]) / 3) ) * 3) ) AS 防御率")

            .AppendLine(", 	 SUM(選手成績.三塁打) AS 勝利数")
            .AppendLine(", 	 SUM(選手成績.二塁打) AS 敗戦数")
            .AppendLine(", 	 IIF ( (SUM(選手成績.三塁打) + SUM(選手成績.二塁打))=0,0, CDBL(SUM(選手成績.三塁打)/(SUM(選手成績.三塁打) + SUM(選手成績.二塁打)))) AS 勝利率")

            .AppendLine(", 	 SUM(選手成績.出場試合) AS 試合数")
            .AppendLine(",   CINT(チーム.チーム番号) AS チーム番号")
            .AppendLine(" ,''       AS タイトル")
            .AppendLine("FROM")
            .AppendLine("	 (選手成績")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 チーム")
            .AppendLine("ON")
            .AppendLine("	 選手成績.チーム番号 = チーム.チーム番号)")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 選手")
            .AppendLine("ON")
            .AppendLine("	 (選手成績.背番号 = 選手.背番号)")
            .AppendLine("AND (選手成績.チーム番号 = 選手.チーム番号)")
            .AppendLine("WHERE")
            .AppendLine("    選手成績.区分=2")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            If SQL3.Length > 0 Then
                .AppendLine(SQL3.ToString)
            End If

            .AppendLine("GROUP BY")
            .AppendLine("    選手成績.試合番号")
            .AppendLine(",	 チーム.順位")
            .AppendLine(",	 チーム.チーム名")
            .AppendLine(",	 チーム.チーム番号")
            .AppendLine(", 	 選手.選手名")
            .AppendLine("ORDER BY")
            .AppendLine("    選手成績.試合番号")
            .AppendLine(",   チーム.順位")
            .AppendLine(",	 チーム.チーム番号")
            .AppendLine(", 	 チーム.チーム名")
            ' Within a game and team, pitchers with the larger 盗塁 total (aliased 投球数) come first.
            .AppendLine(", 	 SUM(選手成績.盗塁) DESC")
        End With
        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Counts the games one team played by counting its appearances in either team column of 試合情報.
    ''' </summary>
    Friend Function GetGameCountByTeam(ByVal teamNo As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" SELECT チーム番号,CINT(SUM(試合数)) AS 試合数計 ")
            .AppendLine(" FROM ")
            .AppendLine(" ( ")
            .AppendLine(" SELECT COUNT(先攻チーム番号) AS 試合数 ,先攻チーム番号 AS チーム番号 ")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 ")
            .AppendLine(" GROUP BY ")
            .AppendLine(" 先攻チーム番号 ")
            ' UNION ALL keeps both branch rows even when they are identical. UNION would merge a
            ' team's (3, team) rows from both sides into one row and report 3 instead of 6.
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT COUNT(後攻チーム番号) AS 試合数 ,後攻チーム番号 AS チーム番号 ")
            .AppendLine(" FROM ")
            .AppendLine(" 試合情報 ")
            .AppendLine(" GROUP BY ")
            .AppendLine(" 後攻チーム番号 ")
            .AppendLine(" ) ")
            ' The outer sum adds both sides: 3 games in the first column and 2 in the second give
            ' 試合数計 5. A team found in neither column yields an empty table.
            .AppendLine(" WHERE ")
            .AppendLine(" チーム番号 = " & teamNo)
            .AppendLine(" GROUP BY ")
            .AppendLine(" チーム番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Performs the same individual batting ranking as GetKiroku6gou_2 but without the TOP 30
    ''' limit. It returns every player whose 打席数計 reaches kiteidaseki, highest 打撃率 first.
    ''' </summary>
    Friend Function Getdageki_syubi_kojin(ByVal kiteidaseki As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine("SELECT * FROM ")
            .AppendLine(" ( ")
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  '' AS 大会名 ")
            .AppendLine(" ,区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,'' AS 成績 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ,'' AS 氏名")
            .AppendLine(" ,MAX(左) AS 打方 ")
            .AppendLine(" ,MAX(位置１ & ' ' & 位置２ & ' ' & 位置３ & ' ' & 位置END) AS 位置 ")
            .AppendLine(" ,CINT(SUM(打席数)) AS 打席数計 ")
            .AppendLine(" ,CINT(SUM(打数)) AS 打数計 ")
            .AppendLine(" ,CINT(SUM(安打)) AS 安打計 ")
            .AppendLine(" ,CINT(SUM(得点)) AS 得点計 ")
            .AppendLine(" ,CINT(SUM(打点)) AS 打点計 ")
            .AppendLine(" ,CINT(SUM(犠牲打バント)) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(SUM(犠牲打フライ)) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(SUM(四球)) AS 四球計 ")
            .AppendLine(" ,CINT(SUM(死球)) AS 死球計 ")
            .AppendLine(" ,CINT(SUM(三振)) AS 三振計 ")
            .AppendLine(" ,CINT(SUM(盗塁)) AS 盗塁計 ")
            .AppendLine(" ,CINT(SUM(残塁)) AS 残塁計 ")
            .AppendLine(" ,CINT(SUM(打撃妨)) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(SUM(安打)+SUM(四球)+SUM(死球)) AS 出塁計 ")
            .AppendLine(" ,IIF(SUM(打数)=0,0.0,CDBL((SUM(安打)/SUM(打数)))) AS 打撃率 ")
            .AppendLine(" ,CINT(SUM(二塁打)) AS 二塁打計 ")
            .AppendLine(" ,CINT(SUM(三塁打)) AS 三塁打計 ")
            .AppendLine(" ,CINT(SUM(本塁打)) AS 本塁打計 ")
            .AppendLine(" ,CINT(SUM(補殺)) AS 捕殺計 ")
            .AppendLine(" ,CINT(SUM(刺殺)) AS 刺殺計 ")
            .AppendLine(" ,CINT(SUM(失策)) AS 失策計 ")
            .AppendLine(" ,IIF(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ) = 0,0.0,CDBL((SUM(安打)+SUM(四球)+SUM(死球))/(SUM(打数)+SUM(四球)+SUM(死球)+SUM(犠牲打フライ)))) AS 出塁率 ")
            .AppendLine(" ,IIF(SUM(補殺)+SUM(刺殺)+SUM(失策)=0,0.0,CDBL((SUM(補殺)+SUM(刺殺))/(SUM(補殺)+SUM(刺殺)+SUM(失策)))) AS 守備率 ")
            .AppendLine(" ,SUM(出場試合) AS 試合数計 ")
            .AppendLine(" FROM ")
            .AppendLine(" 選手成績 ")
            .AppendLine(" LEFT JOIN ")
            .AppendLine(" チーム ")
            .AppendLine(" ON ")
            .AppendLine(" 選手成績.チーム番号=チーム.チーム番号 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 区分=1 ")
            .AppendLine(" GROUP BY ")
            .AppendLine("  区分 ")
            .AppendLine(" ,選手成績.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,背番号 ")
            .AppendLine(" ORDER BY ")
            .AppendLine("  CINT(選手成績.チーム番号) ")
            .AppendLine(" ,CINT(背番号) ")
            .AppendLine(" ) ")
            .AppendLine(" WHERE ")
            .AppendLine(" 打席数計 >= " & kiteidaseki)

            .AppendLine(" ORDER BY ")
            .AppendLine(" 打撃率 DESC")
        End With

        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Sums 出場試合 for one team, back number and 区分 after removing duplicate rows, giving the
    ''' player's game count.
    ''' </summary>
    Friend Function GetGameCountByTeam_AND_Personal(ByVal teamNo As Integer, ByVal backno As String, ByVal kbn As Integer) As DataTable
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT 区分,チーム番号,背番号,CINT(SUM(出場試合)) AS 試合数 FROM ")
            ' The DISTINCT covers 区分, team, number, game and 出場試合, so identical records in one
            ' game count once. Two rows for game 3 that both have 出場試合 1 add 1, not 2; rows with 1
            ' and 0 both remain and still add 1.
            .AppendLine(" (SELECT DISTINCT 区分,チーム番号,背番号,試合番号, 出場試合  FROM 選手成績) ")
            .AppendLine(" WHERE ")
            .AppendLine(" チーム番号 = " & teamNo)
            .AppendLine(" AND ")
            ' backno is matched as quoted text with single quotes doubled, while teamNo and kbn
            ' are integers concatenated directly.
            .AppendLine(" 背番号 = '" & Replace(backno, "'", "''") & "'")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = " & kbn)
            .AppendLine(" GROUP BY 区分,チーム番号,背番号 ")
        End With
        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Returns lifetime batting totals from 通算成績, one row per 通算成績番号, optionally limited by date
    ''' range, tournament names and team names. It keeps keys whose summed 打席数 reaches kiteiDasekiSu
    ''' and sorts them by 打撃率. The descriptive columns are constants or blanks because only the key
    ''' is grouped.
    ''' </summary>
    Friend Function GetTotalRecordBatter(ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList, ByVal staDate As String, ByVal endDate As String _
                                         , ByVal kiteiDasekiSu As Integer) As DataTable
        Dim sWork As String = String.Empty
        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        With SQL2
            ' The date range applies only when both ends are given; one end alone adds no date
            ' filter. Both bounds are inclusive # literals built by ToSqlDate.
            If (Not String.IsNullOrEmpty(staDate)) AndAlso (Not String.IsNullOrEmpty(endDate)) Then
                .AppendLine("AND 試合日 >=#" & ToSqlDate(staDate) & "#")
                .AppendLine("AND 試合日 <=#" & ToSqlDate(endDate) & "#")
            End If
            ' Empty entries are skipped. If every entry is empty, the IN clause is left out.
            If taikaiNM.Count > 0 Then
                ' The builder length is saved before the header is appended. If no name is
                ' written, resetting Length to this value erases the header again.
                Dim inStart As Integer = .Length
                .AppendLine("AND 大会名 IN(")

                For i As Integer = 0 To taikaiNM.Count - 1
                    If Not String.IsNullOrEmpty(taikaiNM(i).ToString) Then
                        .AppendLine(sWork & "'" & taikaiNM(i).ToString.Replace("'", "''") & "'")
                        sWork = ", "
                    End If
                Next

                ' sWork stays empty until the first name is written, so it also shows whether the
                ' list received any entry.
                If sWork = String.Empty Then
                    .Length = inStart
                Else
                    .AppendLine("    )")
                End If
            End If

            ' sWork is cleared so the team list does not start with the ", " left over from the
            ' tournament list.
            sWork = String.Empty
            If teamNo.Count > 0 Then
                Dim inStart As Integer = .Length
                ' Entries are compared with チーム名 as quoted text with single quotes doubled, so
                ' this list carries team names rather than numbers.
                .AppendLine("AND チーム名 IN(")
                For i As Integer = 0 To teamNo.Count - 1
                    If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                        .AppendLine(sWork & "'" & teamNo(i).ToString.Replace("'", "''") & "'")
                        sWork = ", "
                    End If
                Next
                If sWork = String.Empty Then
                    .Length = inStart
                Else
                    .AppendLine("    )")
                End If
            End If

        End With

        With SQL
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ''                        AS 大会名")
            .AppendLine(",   CINT(1)                   AS 区分")
            .AppendLine(",   CINT(0)                   AS チーム番号")
            .AppendLine(",   ''                        AS チーム名")
            .AppendLine(",   ''                        AS 成績")
            .AppendLine(",   ''                        AS 背番号")
            .AppendLine(",   ''                        AS 氏名")
            .AppendLine(",   ''                        AS 打方")
            .AppendLine(",   ''                        AS 位置")
            .AppendLine(",   CINT(SUM(打席数))         AS 打席数計")
            .AppendLine(",   CINT(SUM(打数))           AS 打数計")
            .AppendLine(",   CINT(SUM(安打))           AS 安打計")
            .AppendLine(",   CINT(SUM(得点))           AS 得点計")
            .AppendLine(",   CINT(SUM(打点))           AS 打点計")
            .AppendLine(",   CINT(SUM(犠牲打バント))   AS 犠牲打バント計")
            .AppendLine(",   CINT(SUM(犠牲打フライ))   AS 犠牲打フライ計")
            .AppendLine(",   CINT(SUM(四球))           AS 四球計")
            .AppendLine(",   CINT(SUM(死球))           AS 死球計")
            .AppendLine(",   CINT(SUM(三振))           AS 三振計")
            .AppendLine(",   CINT(SUM(盗塁))           AS 盗塁計")
            .AppendLine(",   CINT(SUM(残塁))           AS 残塁計")
            .AppendLine(",   CINT(SUM(打撃妨))         AS 打撃妨害計")
            .AppendLine(",   CINT(SUM(安打) + SUM(四球) + SUM(死球))                AS 出塁計")
            .AppendLine(",   IIF(SUM(打数) = 0, 0.0, CDBL((SUM(安打) / SUM(打数)))) AS 打撃率")
            .AppendLine(",   CINT(SUM(二塁打))         AS 二塁打計")
            .AppendLine(",   CINT(SUM(三塁打))         AS 三塁打計")
            .AppendLine(",   CINT(SUM(本塁打))         AS 本塁打計")
            .AppendLine(",   CINT(SUM(補殺))           AS 捕殺計")
            .AppendLine(",   CINT(SUM(刺殺))           AS 刺殺計")
            .AppendLine(",   CINT(SUM(失策))           AS 失策計")
            .AppendLine(",   IIF(SUM(打数) + SUM(四球) + SUM(死球) + SUM(犠牲打フライ) = 0, 0.0, CDBL((SUM(安打) + SUM(四球) + SUM(死球)) / (SUM(打数) + SUM(四球) + SUM(死球) + SUM(犠牲打フライ)))) AS 出塁率")
            .AppendLine(",   IIF(SUM(補殺) + SUM(刺殺) + SUM(失策) = 0, 0.0, CDBL((SUM(補殺) + SUM(刺殺)) / (SUM(補殺) + SUM(刺殺) + SUM(失策)))) AS 守備率")
            ' 試合数計 is the number of 通算成績 rows under each key, so each such row counts as one game.
            .AppendLine(",   CINT(COUNT(通算成績番号)) AS 試合数計")
            .AppendLine(",   通算成績番号              AS 通算成績番号")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
            .AppendLine("WHERE")
            ' LEN(...) <> 0 drops rows with an empty key. It also drops rows with a Null key,
            ' because LEN of Null is Null and the comparison is then not true.
            .AppendLine("    LEN(通算成績番号) <> 0")
            .AppendLine("AND 区分 = 1")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            .AppendLine("GROUP BY")
            .AppendLine("    通算成績番号")
            ' HAVING filters on the summed 打席数 after grouping: with kiteiDasekiSu 30, a key
            ' totalling 29 is dropped and one totalling 30 is kept.
            .AppendLine("HAVING")
            .AppendLine("    CINT(SUM(打席数)) >= " & kiteiDasekiSu)
            .AppendLine("ORDER BY")
            .AppendLine("    IIF(SUM(打数) = 0, 0.0, CDBL((SUM(安打) / SUM(打数)))) DESC")
        End With
        Return DoFill(SQL.ToString)
    End Function

    ''' <summary>
    ''' Returns lifetime pitching totals per 通算成績番号 for 区分 = 2 rows, using the same optional date,
    ''' tournament and team-name filters as GetTotalRecordBatter. It keeps keys whose 補殺 plus one
    ''' third of 刺殺 reaches kiteiTokyuInning.
    ''' </summary>
    Friend Function GetTotalRecordPitcher(ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList, ByVal staDate As String, ByVal endDate As String _
                                         , ByVal kiteiTokyuInning As Integer) As DataTable
        Dim sWork As String = String.Empty
        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        With SQL2
            If (Not String.IsNullOrEmpty(staDate)) AndAlso (Not String.IsNullOrEmpty(endDate)) Then
                .AppendLine("AND 試合日 >=#" & ToSqlDate(staDate) & "#")
                .AppendLine("AND 試合日 <=#" & ToSqlDate(endDate) & "#")
            End If
            ' Empty tournament names are skipped. If none remain, Length is cut back to where the
            ' header began, so no IN clause is left behind.
            If taikaiNM.Count > 0 Then
                Dim inStart As Integer = .Length
                .AppendLine("AND 大会名 IN(")

                For i As Integer = 0 To taikaiNM.Count - 1
                    If Not String.IsNullOrEmpty(taikaiNM(i).ToString) Then
                        .AppendLine(sWork & "'" & taikaiNM(i).ToString.Replace("'", "''") & "'")
                        sWork = ", "
                    End If
                Next

                If sWork = String.Empty Then
                    .Length = inStart
                Else
                    .AppendLine("    )")
                End If
            End If

            ' sWork is reset so the team-name list does not start with the comma left by the
            ' tournament list.
            sWork = String.Empty
            If teamNo.Count > 0 Then
                Dim inStart As Integer = .Length
                .AppendLine("AND チーム名 IN(")
                For i As Integer = 0 To teamNo.Count - 1
                    If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                        .AppendLine(sWork & "'" & teamNo(i).ToString.Replace("'", "''") & "'")
                        sWork = ", "
                    End If
                Next
                If sWork = String.Empty Then
                    .Length = inStart
                Else
                    .AppendLine("    )")
                End If
            End If

        End With

        With SQL

            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ''                        AS 大会名")
            .AppendLine(",   ''                        AS チーム番号")
            .AppendLine(",   ''                        AS チーム名")
            .AppendLine(",   ''                        AS 投方")
            .AppendLine(",   ''                        AS 氏名")
            .AppendLine(",   ''                        AS 背番号")
            .AppendLine(", 	 SUM(補殺)                 AS 回数　投球")
            .AppendLine(", 	 SUM(IIF(ISNULL(刺殺) = YES, 0, 刺殺)) AS ｎ　投球")
            .AppendLine(", 	 SUM(打席数)               AS 打者")
            .AppendLine(", 	 SUM(打数)                 AS 打数")
            .AppendLine(", 	 SUM(安打)                 AS 被安打")
            .AppendLine(", 	 SUM(得点)                 AS 失点")
            .AppendLine(", 	 SUM(打点)                 AS 自責点")
            .AppendLine(", 	 SUM(犠牲打バント)         AS 被犠牲打バント")
            .AppendLine(", 	 SUM(犠牲打フライ)         AS 被犠牲打フライ")
            .AppendLine(", 	 SUM(四球)                 AS 与四球")
            .AppendLine(", 	 SUM(死球)                 AS 与死球")
            .AppendLine(", 	 SUM(三振)                 AS 奪三振")
            .AppendLine(", 	 SUM(本塁打)               AS 被本塁打")
            .AppendLine(", 	 SUM(打撃妨)               AS 打撃妨害")
            .AppendLine(", 	 SUM(失策)                 AS 暴投")
            .AppendLine(", 	 SUM(残塁)                 AS 不正投球")
            .AppendLine(", 	 SUM(盗塁)                 AS 投球数")
            ' This is the same rate as in GetKiroku5gou_4gou, wrapped in CDBL: 打点 / (補殺 + 刺殺 / 3)
            ' × 7, or 0 when 補殺 + 刺殺 is 0.
            .AppendLine(",   IIF(SUM(補殺) + SUM(IIF(ISNULL(刺殺) = YES, 0, 刺殺)) = 0, 0, CDBL(SUM(打点) / (SUM(補殺) + SUM(IIF(ISNULL(刺殺) = YES, 0, 刺殺) / 3)) * 7)) AS 防御率")
            .AppendLine(", 	 SUM(三塁打)               AS 勝利数")
            .AppendLine(", 	 SUM(二塁打)               AS 敗戦数")
            .AppendLine(", 	 IIF( (SUM(三塁打)+SUM(二塁打))=0,0,CDBL(SUM(三塁打) / (SUM(三塁打)+SUM(二塁打))  )) AS 勝利率")
            .AppendLine(",   COUNT(通算成績番号)       AS 試合数")
            .AppendLine(",   通算成績番号              AS 通算成績番号")
            .AppendLine("FROM")
            .AppendLine("	通算成績")
            .AppendLine("WHERE")
            .AppendLine("    LEN(通算成績番号) <> 0")
            .AppendLine("AND 区分 = 2")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If
            .AppendLine("GROUP BY")
            .AppendLine("    通算成績番号")
            .AppendLine("HAVING")
            ' The threshold compares 補殺 + 刺殺 / 3 as a double: 補殺 10 with 刺殺 2 gives ≈ 10.67, which
            ' passes a kiteiTokyuInning of 10 but not 11.
            .AppendLine("    CDBL(SUM(補殺) + SUM(IIF(ISNULL(刺殺), 0, 刺殺) / 3)) >= " & kiteiTokyuInning)
            .AppendLine("ORDER BY")
            ' Larger 補殺 totals come first, and ties are broken by the lower 防御率.
            .AppendLine("    SUM(補殺) DESC")
            .AppendLine(",   IIF(SUM(補殺) + SUM(IIF(ISNULL(刺殺) = YES, 0, 刺殺)) = 0, 0, CDBL(SUM(打点) / (SUM(補殺) + SUM(IIF(ISNULL(刺殺) = YES, 0, 刺殺) / 3)) * 7)) ASC")

        End With
        Return DoFill(SQL.ToString)
    End Function


    ''' <summary>
    ''' Lists every player of the given teams from 選手 with team name and back number. All stat
    ''' columns are filled with typed zeros or blanks, so the table has the same column names and
    ''' order as GetDageki_Syubi_Team.
    ''' </summary>
    Friend Function Get_Team_SENSHU(ByRef teamNo As ArrayList) As DataTable
        Dim SQL As New System.Text.StringBuilder
        Dim SQL2 As New System.Text.StringBuilder
        Dim sWork As String = String.Empty

        If teamNo.Count > 0 Then
            ' This clause starts with WHERE instead of AND because no other condition precedes it.
            ' Empty team entries are skipped, and an empty list leaves every player in.
            SQL2.AppendLine(" WHERE ")
            SQL2.AppendLine("    選手.チーム番号 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                    SQL2.AppendLine(sWork & ToSqlNumber(teamNo(i).ToString))
                    sWork = ","
                End If
            Next
            SQL2.AppendLine(")")
        End If
        With SQL
            .AppendLine(" SELECT DISTINCTROW ")
            .AppendLine("  '' AS 大会名 ")
            .AppendLine(" ,'1' AS 区分 ")
            .AppendLine(" ,選手.チーム番号 ")
            .AppendLine(" ,チーム名 ")
            .AppendLine(" ,'' AS 成績 ")
            .AppendLine(" ,選手.背番号 ")
            .AppendLine(" ,'' AS 氏名")
            .AppendLine(" ,'' AS 打方 ")
            .AppendLine(" ,'' AS 位置 ")
            .AppendLine(" ,CINT(0) AS 打席数計 ")
            .AppendLine(" ,CINT(0) AS 打数計 ")
            .AppendLine(" ,CINT(0) AS 安打計 ")
            .AppendLine(" ,CINT(0) AS 得点計 ")
            .AppendLine(" ,CINT(0) AS 打点計 ")
            .AppendLine(" ,CINT(0) AS 犠牲打バント計 ")
            .AppendLine(" ,CINT(0) AS 犠牲打フライ計 ")
            .AppendLine(" ,CINT(0) AS 四球計 ")
            .AppendLine(" ,CINT(0) AS 死球計 ")
            .AppendLine(" ,CINT(0) AS 三振計 ")
            .AppendLine(" ,CINT(0) AS 盗塁計 ")
            .AppendLine(" ,CINT(0) AS 残塁計 ")
            .AppendLine(" ,CINT(0) AS 打撃妨害計 ")
            .AppendLine(" ,CINT(0) AS 出塁計 ")
            .AppendLine(" ,CDBL(0) AS 打撃率 ")
            .AppendLine(" ,CINT(0) AS 二塁打計 ")
            .AppendLine(" ,CINT(0) AS 三塁打計 ")
            .AppendLine(" ,CINT(0) AS 本塁打計 ")

            .AppendLine(" ,CINT(0) AS 捕殺計 ")
            .AppendLine(" ,CINT(0) AS 刺殺計 ")
            .AppendLine(" ,CINT(0) AS 失策計 ")
            .AppendLine(" ,CDBL(0) AS 出塁率 ")
            .AppendLine(" ,CDBL(0) AS 守備率 ")
            .AppendLine(" ,CINT(0) AS 試合数計 ")
            .AppendLine(" ,CINT(0) AS 成績コード ")
            .AppendLine(" ,CINT(0) AS 登録試合数 ")
            .AppendLine(" ,''       AS タイトル")
            .AppendLine(" ,CINT(0)  AS 試合番号")

            .AppendLine("FROM")
            .AppendLine("	  選手")
            .AppendLine("LEFT JOIN")
            .AppendLine("	 チーム")
            .AppendLine("ON")
            .AppendLine("	 選手.チーム番号 = チーム.チーム番号 ")
            If SQL2.Length > 0 Then
                .AppendLine(SQL2.ToString)
            End If

            ' Rows sort by team rank, then team name, then back number as an integer, so 2
            ' precedes 10.
            .AppendLine("ORDER BY")
            .AppendLine("	 チーム.順位")
            .AppendLine(", 	 チーム.チーム名")
            .AppendLine(", 	 CINT(選手.背番号)")

        End With
        Return DoFill(SQL.ToString)
    End Function


End Class
