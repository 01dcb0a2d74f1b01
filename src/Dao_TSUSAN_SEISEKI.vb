' Reads and writes the Access table 通算成績, which holds one row per player and game with counting
' columns, and its change log 通算成績履歴, whose rows pair a 前 (before) and a 後 (after) copy of such a
' row with processing flags. Each method builds its SQL in a StringBuilder, collects values in an
' FxParameterList, mostly through NullHenkan so that empty text becomes DBNull, and returns the
' result of the inherited DoFill, DoInsert, DoUpdate or DoDelete. The class declares no fields, so
' calls share only what the base class holds. FillBySyoriZumiFlg returns the 前/後 column names that
' Insert, FillByAll, FillByAll_Rireki, Update and Delete read from a DataRow.
Option Strict Off

Imports NC.Fx.Data

''' <summary>
''' Inherits FxDao for its constructors and its DoFill, DoInsert, DoUpdate and DoDelete calls. Every
''' member here is Friend or Private, so only code in the same assembly can call this class.
''' </summary>
Public Class Dao_TSUSAN_SEISEKI
    Inherits FxDao


#Region " Constructors "

    ''' <summary>
    ''' All three constructors forward their argument unchanged to the matching FxDao constructor,
    ''' and this class adds no setup of its own.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' The connection definition name goes to the base as given; nothing in this class reads it
    ''' again.
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

#End Region

    ''' <summary>大会名、チーム名、背番号、選手名ごとの通算成績番号</summary>
    Friend Function GroupByTaikaiNmAndTeamNmAndBackNoAndPlayerNm() As DataTable

        ' Lists each distinct combination of tournament, team, uniform number, player and 通算成績番号
        ' found in 通算成績, so the many game rows of one player collapse into one line per identity.
        ' The statement has no parameters. Its unprefixed column names are the ones that
        ' UpdateTotalRecordNo, Delete_Tsusan_seiseki, Delete_Tsusan_seiseki_Rireki and
        ' update_Tsusan_seiseki_Rireki read from their DataRow.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    大会名")
            .AppendLine(",   チーム名")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名")
            ' In Access TRIM(Null) is Null, so only a NULL number is replaced by ''. A zero-length
            ' number trims to '' and is not Null, so it is returned as it is, which is also ''.
            ' Any other value is returned untrimmed, so ' 12' stays ' 12'.
            .AppendLine(",   IIF(TRIM(通算成績番号) IS NULL,'', 通算成績番号 )AS 通算成績番号")

            .AppendLine("FROM")
            .AppendLine("    通算成績")

            ' Grouping uses the raw 通算成績番号 rather than the IIF expression. A NULL number and a
            ' zero-length number therefore form two groups, and both groups are output with '' in
            ' that column.
            .AppendLine("GROUP BY")
            .AppendLine("    大会名")
            .AppendLine(",   チーム名")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名")
            .AppendLine(",   通算成績番号")

            .AppendLine("ORDER BY")
            ' Numbered lines come first in numeric order and unnumbered ones last, because NULL or
            ' zero-length values sort as 999999999 and all other values go through CLNG. Example:
            ' the numbers '10', '2' and NULL order as 2, 10, then the NULL line. A plain text sort
            ' would have put '10' before '2'.
            .AppendLine("    IIF(ISNULL(通算成績番号),999999999, IIF(LEN(通算成績番号)=0,999999999,CLNG(通算成績番号)))")
            .AppendLine(",   チーム名")
            ' The uniform number is text in this table (the other statements bind it as
            ' DbType.String), so it goes through Clng here and '9' sorts before '12'.
            .AppendLine(",   Clng(背番号)")
            .AppendLine(",   選手名")
            ' 大会名 is the last sort key. When all earlier keys tie, one player's lines from several
            ' tournaments therefore sit next to each other.
            .AppendLine(",   大会名")

        End With

        Return DoFill(sql.ToString())

    End Function

    ''' <summary>大会名一覧を取得する</summary>
    ''' <returns>大会名一覧</returns>
    Friend Function DistinctTaikaiNm() As DataTable

        ' Returns each tournament name in 通算成績 once, in text order. If NULL names are stored, they
        ' also come back as a single row.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT DISTINCT")
            .AppendLine("    大会名")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
            .AppendLine("ORDER BY")
            .AppendLine("    大会名")
        End With

        Return DoFill(sql.ToString())

    End Function

    ''' <summary>チーム名一覧を取得する</summary>
    ''' <returns>チーム名一覧</returns>
    Friend Function DistinctTeamNm() As DataTable

        ' Same query as DistinctTaikaiNm but over チーム名, giving each team name once in text order.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT DISTINCT")
            .AppendLine("    チーム名")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
            .AppendLine("ORDER BY")
            .AppendLine("    チーム名")
        End With

        Return DoFill(sql.ToString())

    End Function


    ''' <summary>区分と通算成績番号に紐づく通算成績の検索</summary>
    ''' <param name="kbn">区分</param>
    ''' <param name="totalRecordNo">通算成績番号</param>
    ''' <returns>DataTable</returns>
    Friend Function FillByTotalRecordNo(ByVal kbn As String _
                                        , ByVal totalRecordNo As String _
                                        , ByVal taikaiNM As ArrayList _
                                        , ByVal teamNo As ArrayList _
                                        , ByVal staDate As String _
                                        , ByVal endDate As String) As DataTable

        ' Returns the 通算成績 row for the given 区分 and 通算成績番号 that has the latest 試合日. The result can
        ' optionally be narrowed by a date range, tournament names and team names. The optional
        ' conditions are first built in sqlPram, together with their parameters, and then spliced
        ' into the main WHERE after the two fixed conditions.
        Dim sql As New System.Text.StringBuilder
        ' kugiri is the separator written before each IN-list placeholder. It is empty before the
        ' first kept entry and ', ' after that. The code also checks it after each loop to tell
        ' whether any entry was kept.
        Dim kugiri As String
        Dim params As New FxParameterList

        Dim sqlPram As New System.Text.StringBuilder

        kugiri = String.Empty
        ' The date range is applied only when both ends are given; if one end is missing, neither
        ' bound is used. Both strings go through CDate, so a text that is not a date raises an
        ' error before any SQL runs.
        If Not String.IsNullOrEmpty(staDate) AndAlso Not String.IsNullOrEmpty(endDate) Then
            sqlPram.AppendLine("AND 試合日 >= :開始試合日")
            sqlPram.AppendLine("AND 試合日 <= :終了試合日")
            params.Add("開始試合日", DbType.Date, CDate(staDate))
            params.Add("終了試合日", DbType.Date, CDate(endDate))
        End If

        ' Tournament IN list: each non-empty entry gets its own parameter, named from its list
        ' index with three digits. Example: entries {'A', '', 'B'} produce :大会名000 and , :大会名002,
        ' and index 001 is skipped.
        If taikaiNM.Count > 0 Then
            ' inStart records where the IN clause begins, so the clause can be cut off again if
            ' every entry turns out to be empty.
            Dim inStart As Integer = sqlPram.Length
            sqlPram.AppendLine("AND 大会名 IN(")
            For i As Integer = 0 To taikaiNM.Count - 1
                If Not String.IsNullOrEmpty(taikaiNM(i).ToString) Then
                    sqlPram.AppendLine(kugiri & ":大会名" & i.ToString("000"))
                    params.Add("大会名" & i.ToString("000"), DbType.String, taikaiNM(i).ToString)
                    kugiri = ", "
                End If
            Next
            ' No entry was kept, so the half-written 'AND 大会名 IN(' is removed by setting the
            ' builder's Length back to inStart. Example: a list holding only '' adds nothing at
            ' all. Otherwise the list is closed with a parenthesis.
            If kugiri = String.Empty Then
                sqlPram.Length = inStart
            Else
                sqlPram.AppendLine("    )")
            End If
        End If

        ' kugiri must be reset here. Otherwise the ', ' left over from the tournament list would
        ' be put before the first team placeholder and break the team IN list.
        kugiri = String.Empty
        ' Builds an IN list from teamNo in the same way as for tournaments. Its entries are
        ' compared with the チーム名 column and named :チーム名000, :チーム名001 and so on by list index.
        If teamNo.Count > 0 Then
            Dim inStart As Integer = sqlPram.Length
            sqlPram.AppendLine("AND チーム名 IN(")
            For i As Integer = 0 To teamNo.Count - 1
                If Not String.IsNullOrEmpty(teamNo(i).ToString) Then
                    sqlPram.AppendLine(kugiri & ":チーム名" & i.ToString("000"))
                    params.Add("チーム名" & i.ToString("000"), DbType.String, teamNo(i).ToString)
                    kugiri = ", "
                End If
            Next
            If kugiri = String.Empty Then
                sqlPram.Length = inStart
            Else
                sqlPram.AppendLine("    )")
            End If
        End If

        ' 区分 and 通算成績番号 are always bound. A Nothing totalRecordNo is sent as an empty string
        ' rather than DBNull, so it matches only rows whose number is stored as zero-length text,
        ' never NULL ones.
        params.Add("区分", DbType.Int16, kbn)
        params.Add("通算成績番号", DbType.String, If(totalRecordNo, String.Empty))

        With sql

            ' TOP 1 together with ORDER BY 試合日 DESC picks the row of the most recent game among
            ' the matches. If nothing matches, the table comes back empty.
            .AppendLine("SELECT TOP 1")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
            .AppendLine("WHERE")
            .AppendLine("    区分 = :区分")
            .AppendLine("AND 通算成績番号 = :通算成績番号")
            ' The optional conditions are appended only if at least one was built. Each of their
            ' lines already starts with AND, so they extend the WHERE directly.
            If sqlPram.Length > 0 Then
                .AppendLine(sqlPram.ToString)
            End If
            .AppendLine("ORDER BY")
            .AppendLine("    試合日 DESC")

        End With

        Return DoFill(sql.ToString(), params)

    End Function

    ''' <summary>通算成績の登録(1件)</summary>
    Friend Function Insert(ByVal dr As DataRow) As Integer

        ' Inserts one 通算成績 row built from the 前-prefixed columns of dr, which is the naming of
        ' 通算成績履歴 rows. dr must contain every 前 column listed here, or the indexer raises an error.
        ' Each value is read as text and passed through NullHenkan, so a DBNull or empty field is
        ' stored as NULL.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("前大会名").ToString))
            ' Counting and key columns are declared Int16 but receive the field's text form, or
            ' DBNull when the field is empty.
            .Add("試合番号", DbType.Int16, NullHenkan(dr("前試合番号").ToString))
            ' 試合日 is bound as a string made from the source field, not as a date value. History
            ' rows read through FillBySyoriZumiFlg hold it as 'yyyy/mm/dd' text.
            .Add("試合日", DbType.String, NullHenkan(dr("前試合日").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("前チーム番号").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("前チーム名").ToString))
            .Add("区分", DbType.Int16, NullHenkan(dr("前区分").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("前背番号").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr("前選手名").ToString))
            ' Only 通算成績番号 is trimmed before storing, so ' 12' is saved as '12'. A value made only
            ' of spaces trims to '' and is stored as NULL.
            .Add("通算成績番号", DbType.String, NullHenkan(Trim(dr("前通算成績番号").ToString)))
            .Add("左", DbType.String, NullHenkan(dr("前左").ToString))
            .Add("位置１", DbType.String, NullHenkan(dr("前位置１").ToString))
            .Add("位置２", DbType.String, NullHenkan(dr("前位置２").ToString))
            .Add("位置３", DbType.String, NullHenkan(dr("前位置３").ToString))
            .Add("位置END", DbType.String, NullHenkan(dr("前位置END").ToString))
            .Add("打席数", DbType.Int16, NullHenkan(dr("前打席数").ToString))
            .Add("打数", DbType.Int16, NullHenkan(dr("前打数").ToString))
            .Add("安打", DbType.Int16, NullHenkan(dr("前安打").ToString))
            .Add("得点", DbType.Int16, NullHenkan(dr("前得点").ToString))
            .Add("打点", DbType.Int16, NullHenkan(dr("前打点").ToString))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("前犠牲打バント").ToString))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("前犠牲打フライ").ToString))
            .Add("四球", DbType.Int16, NullHenkan(dr("前四球").ToString))
            .Add("死球", DbType.Int16, NullHenkan(dr("前死球").ToString))
            .Add("三振", DbType.Int16, NullHenkan(dr("前三振").ToString))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("前盗塁").ToString))
            .Add("残塁", DbType.Int16, NullHenkan(dr("前残塁").ToString))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("前打撃妨").ToString))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("前本塁打").ToString))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("前三塁打").ToString))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("前二塁打").ToString))
            .Add("補殺", DbType.Int16, NullHenkan(dr("前補殺").ToString))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("前刺殺").ToString))
            .Add("失策", DbType.Int16, NullHenkan(dr("前失策").ToString))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            ' The column list, the VALUES placeholders and the parameters added above are all in
            ' the same order. Keep the three in step when adding or removing a column.
            .AppendLine("INSERT INTO 通算成績(")
            .AppendLine("    大会名")
            .AppendLine(",   試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   区分")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名")
            .AppendLine(",   通算成績番号")
            .AppendLine(",   左")
            .AppendLine(",   位置１")
            .AppendLine(",   位置２")
            .AppendLine(",   位置３")
            .AppendLine(",   位置END")
            .AppendLine(",   打席数")
            .AppendLine(",   打数")
            .AppendLine(",   安打")
            .AppendLine(",   得点")
            .AppendLine(",   打点")
            .AppendLine(",   犠牲打バント")
            .AppendLine(",   犠牲打フライ")
            .AppendLine(",   四球")
            .AppendLine(",   死球")
            .AppendLine(",   三振")
            .AppendLine(",   盗塁")
            .AppendLine(",   残塁")
            .AppendLine(",   打撃妨")
            .AppendLine(",   本塁打")
            .AppendLine(",   三塁打")
            .AppendLine(",   二塁打")
            .AppendLine(",   補殺")
            .AppendLine(",   刺殺")
            .AppendLine(",   失策")
            .AppendLine(")VALUES(")
            .AppendLine("    :大会名")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :チーム番号")
            .AppendLine(",   :チーム名")
            .AppendLine(",   :区分")
            .AppendLine(",   :背番号")
            .AppendLine(",   :選手名")
            .AppendLine(",   :通算成績番号")
            .AppendLine(",   :左")
            .AppendLine(",   :位置１")
            .AppendLine(",   :位置２")
            .AppendLine(",   :位置３")
            .AppendLine(",   :位置END")
            .AppendLine(",   :打席数")
            .AppendLine(",   :打数")
            .AppendLine(",   :安打")
            .AppendLine(",   :得点")
            .AppendLine(",   :打点")
            .AppendLine(",   :犠牲打バント")
            .AppendLine(",   :犠牲打フライ")
            .AppendLine(",   :四球")
            .AppendLine(",   :死球")
            .AppendLine(",   :三振")
            .AppendLine(",   :盗塁")
            .AppendLine(",   :残塁")
            .AppendLine(",   :打撃妨")
            .AppendLine(",   :本塁打")
            .AppendLine(",   :三塁打")
            .AppendLine(",   :二塁打")
            .AppendLine(",   :補殺")
            .AppendLine(",   :刺殺")
            .AppendLine(",   :失策")
            .AppendLine(")")

        End With

        Return DoInsert(sql.ToString(), params)

    End Function

    ''' <summary>通算成績の登録(1件)</summary>
    ''' <remarks>登録した件数を返す</remarks> 
    Friend Function Insert_ex(ByVal dr As DataRow) As Integer

        ' Same insert as Insert, but dr is read with unprefixed column names, which is the shape
        ' of a 通算成績 row itself. Returns DoInsert's result for the one statement.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("大会名").ToString))
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString))
            .Add("試合日", DbType.String, NullHenkan(dr("試合日").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("チーム番号").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("チーム名").ToString))
            .Add("区分", DbType.Int16, NullHenkan(dr("区分").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr("選手名").ToString))
            ' Unlike Insert, the number is not trimmed here, so surrounding spaces are stored with
            ' it.
            .Add("通算成績番号", DbType.String, NullHenkan(dr("通算成績番号").ToString))
            .Add("左", DbType.String, NullHenkan(dr("左").ToString))
            .Add("位置１", DbType.String, NullHenkan(dr("位置１").ToString))
            .Add("位置２", DbType.String, NullHenkan(dr("位置２").ToString))
            .Add("位置３", DbType.String, NullHenkan(dr("位置３").ToString))
            .Add("位置END", DbType.String, NullHenkan(dr("位置END").ToString))
            .Add("打席数", DbType.Int16, NullHenkan(dr("打席数").ToString))
            .Add("打数", DbType.Int16, NullHenkan(dr("打数").ToString))
            .Add("安打", DbType.Int16, NullHenkan(dr("安打").ToString))
            .Add("得点", DbType.Int16, NullHenkan(dr("得点").ToString))
            .Add("打点", DbType.Int16, NullHenkan(dr("打点").ToString))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("犠牲打バント").ToString))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("犠牲打フライ").ToString))
            .Add("四球", DbType.Int16, NullHenkan(dr("四球").ToString))
            .Add("死球", DbType.Int16, NullHenkan(dr("死球").ToString))
            .Add("三振", DbType.Int16, NullHenkan(dr("三振").ToString))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("盗塁").ToString))
            .Add("残塁", DbType.Int16, NullHenkan(dr("残塁").ToString))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("打撃妨").ToString))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("本塁打").ToString))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("三塁打").ToString))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("二塁打").ToString))
            .Add("補殺", DbType.Int16, NullHenkan(dr("補殺").ToString))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("刺殺").ToString))
            .Add("失策", DbType.Int16, NullHenkan(dr("失策").ToString))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("INSERT INTO 通算成績(")
            .AppendLine("    大会名")
            .AppendLine(",   試合番号")
            .AppendLine(",   試合日")
            .AppendLine(",   チーム番号")
            .AppendLine(",   チーム名")
            .AppendLine(",   区分")
            .AppendLine(",   背番号")
            .AppendLine(",   選手名")
            .AppendLine(",   通算成績番号")
            .AppendLine(",   左")
            .AppendLine(",   位置１")
            .AppendLine(",   位置２")
            .AppendLine(",   位置３")
            .AppendLine(",   位置END")
            .AppendLine(",   打席数")
            .AppendLine(",   打数")
            .AppendLine(",   安打")
            .AppendLine(",   得点")
            .AppendLine(",   打点")
            .AppendLine(",   犠牲打バント")
            .AppendLine(",   犠牲打フライ")
            .AppendLine(",   四球")
            .AppendLine(",   死球")
            .AppendLine(",   三振")
            .AppendLine(",   盗塁")
            .AppendLine(",   残塁")
            .AppendLine(",   打撃妨")
            .AppendLine(",   本塁打")
            .AppendLine(",   三塁打")
            .AppendLine(",   二塁打")
            .AppendLine(",   補殺")
            .AppendLine(",   刺殺")
            .AppendLine(",   失策")
            .AppendLine(")VALUES(")
            .AppendLine("    :大会名")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :試合日")
            .AppendLine(",   :チーム番号")
            .AppendLine(",   :チーム名")
            .AppendLine(",   :区分")
            .AppendLine(",   :背番号")
            .AppendLine(",   :選手名")
            .AppendLine(",   :通算成績番号")
            .AppendLine(",   :左")
            .AppendLine(",   :位置１")
            .AppendLine(",   :位置２")
            .AppendLine(",   :位置３")
            .AppendLine(",   :位置END")
            .AppendLine(",   :打席数")
            .AppendLine(",   :打数")
            .AppendLine(",   :安打")
            .AppendLine(",   :得点")
            .AppendLine(",   :打点")
            .AppendLine(",   :犠牲打バント")
            .AppendLine(",   :犠牲打フライ")
            .AppendLine(",   :四球")
            .AppendLine(",   :死球")
            .AppendLine(",   :三振")
            .AppendLine(",   :盗塁")
            .AppendLine(",   :残塁")
            .AppendLine(",   :打撃妨")
            .AppendLine(",   :本塁打")
            .AppendLine(",   :三塁打")
            .AppendLine(",   :二塁打")
            .AppendLine(",   :補殺")
            .AppendLine(",   :刺殺")
            .AppendLine(",   :失策")
            .AppendLine(")")

        End With

        Return DoInsert(sql.ToString(), params)

    End Function

    ''' <summary>通算成績の検索(1件)</summary>
    Friend Function FillByAll(ByVal dr As DataRow) As DataTable

        ' Returns the 通算成績番号 of every 通算成績 row that equals dr's 前 values in all compared columns.
        ' An empty result means no stored row equals the before-image. Conditions and parameters
        ' are added under the same tests, so every placeholder in the text has a parameter.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("前大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("前チーム名").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr("前選手名").ToString))
            ' 通算成績番号, 左 and the four position columns are compared only when the source value is
            ' non-empty. An empty value would be bound as DBNull, and '= NULL' is never true in
            ' SQL, so skipping the condition lets a row with any stored value in that column
            ' match.
            If Not String.IsNullOrEmpty(dr("前通算成績番号").ToString) Then
                .Add("通算成績番号", DbType.String, NullHenkan(dr("前通算成績番号").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .Add("左", DbType.String, NullHenkan(dr("前左").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .Add("位置１", DbType.String, NullHenkan(dr("前位置１").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .Add("位置２", DbType.String, NullHenkan(dr("前位置２").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .Add("位置３", DbType.String, NullHenkan(dr("前位置３").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .Add("位置END", DbType.String, NullHenkan(dr("前位置END").ToString))
            End If

            ' The counting and key columns below are always compared. When one of them is empty in
            ' dr, it is bound as DBNull and, by the same SQL rule, no row can match.
            .Add("打席数", DbType.Int16, NullHenkan(dr("前打席数").ToString))
            .Add("打数", DbType.Int16, NullHenkan(dr("前打数").ToString))
            .Add("安打", DbType.Int16, NullHenkan(dr("前安打").ToString))
            .Add("得点", DbType.Int16, NullHenkan(dr("前得点").ToString))
            .Add("打点", DbType.Int16, NullHenkan(dr("前打点").ToString))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("前犠牲打バント").ToString))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("前犠牲打フライ").ToString))
            .Add("四球", DbType.Int16, NullHenkan(dr("前四球").ToString))
            .Add("死球", DbType.Int16, NullHenkan(dr("前死球").ToString))
            .Add("三振", DbType.Int16, NullHenkan(dr("前三振").ToString))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("前盗塁").ToString))
            .Add("残塁", DbType.Int16, NullHenkan(dr("前残塁").ToString))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("前打撃妨").ToString))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("前本塁打").ToString))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("前三塁打").ToString))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("前二塁打").ToString))
            .Add("補殺", DbType.Int16, NullHenkan(dr("前補殺").ToString))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("前刺殺").ToString))
            .Add("失策", DbType.Int16, NullHenkan(dr("前失策").ToString))

            .Add("試合番号", DbType.Int16, NullHenkan(dr("前試合番号").ToString))
            .Add("試合日", DbType.String, NullHenkan(dr("前試合日").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("前チーム番号").ToString))
            .Add("区分", DbType.Int16, NullHenkan(dr("前区分").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("前背番号").ToString))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT")
            .AppendLine("    通算成績番号")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
            .AppendLine("WHERE")
            .AppendLine("    大会名       = :大会名")
            .AppendLine("AND チーム名     = :チーム名")
            .AppendLine("AND 選手名       = :選手名")
            ' This test must repeat the one used when the parameter was added above. Otherwise the
            ' text would name a parameter that was never added, or the list would hold one the
            ' text never uses.
            If Not String.IsNullOrEmpty(dr("前通算成績番号").ToString) Then
                .AppendLine("AND 通算成績番号 = :通算成績番号")
            End If

            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .AppendLine("AND 左           = :左")
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .AppendLine("AND 位置１       = :位置１")
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .AppendLine("AND 位置２       = :位置２")
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .AppendLine("AND 位置３       = :位置３")
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .AppendLine("AND 位置END      = :位置END")
            End If

            .AppendLine("AND 打席数       = :打席数")
            .AppendLine("AND 打数         = :打数")
            .AppendLine("AND 安打         = :安打")
            .AppendLine("AND 得点         = :得点")
            .AppendLine("AND 打点         = :打点")
            .AppendLine("AND 犠牲打バント = :犠牲打バント")
            .AppendLine("AND 犠牲打フライ = :犠牲打フライ")
            .AppendLine("AND 四球         = :四球")
            .AppendLine("AND 死球         = :死球")
            .AppendLine("AND 三振         = :三振")
            .AppendLine("AND 盗塁         = :盗塁")
            .AppendLine("AND 残塁         = :残塁")
            .AppendLine("AND 打撃妨       = :打撃妨")
            .AppendLine("AND 本塁打       = :本塁打")
            .AppendLine("AND 三塁打       = :三塁打")
            .AppendLine("AND 二塁打       = :二塁打")
            .AppendLine("AND 補殺         = :補殺")
            .AppendLine("AND 刺殺         = :刺殺")
            .AppendLine("AND 失策         = :失策")
            .AppendLine("AND 試合番号     = :試合番号")
            .AppendLine("AND 試合日       = :試合日")
            .AppendLine("AND チーム番号   = :チーム番号")
            .AppendLine("AND 区分         = :区分")
            .AppendLine("AND 背番号       = :背番号")
        End With

        Return DoFill(sql.ToString(), params)

    End Function

    ''' <summary>通算成績の履歴検索(1件)</summary>
    Friend Function FillByAll_Rireki(ByVal dr As DataRow) As DataTable

        ' Searches 通算成績履歴 for entries whose 前 columns equal dr's 前 values and returns their
        ' 後通算成績番号. Unlike FillByAll, 通算成績番号 itself is not part of the match. An entry therefore
        ' matches through its other before-image columns, whatever number it had before.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("前大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("前チーム名").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr("前選手名").ToString))
            ' Empty optional values drop their condition, as in FillByAll, so any stored value in
            ' that 前 column is accepted.
            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .Add("左", DbType.String, NullHenkan(dr("前左").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .Add("位置１", DbType.String, NullHenkan(dr("前位置１").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .Add("位置２", DbType.String, NullHenkan(dr("前位置２").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .Add("位置３", DbType.String, NullHenkan(dr("前位置３").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .Add("位置END", DbType.String, NullHenkan(dr("前位置END").ToString))
            End If

            .Add("打席数", DbType.Int16, NullHenkan(dr("前打席数").ToString))
            .Add("打数", DbType.Int16, NullHenkan(dr("前打数").ToString))
            .Add("安打", DbType.Int16, NullHenkan(dr("前安打").ToString))
            .Add("得点", DbType.Int16, NullHenkan(dr("前得点").ToString))
            .Add("打点", DbType.Int16, NullHenkan(dr("前打点").ToString))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("前犠牲打バント").ToString))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("前犠牲打フライ").ToString))
            .Add("四球", DbType.Int16, NullHenkan(dr("前四球").ToString))
            .Add("死球", DbType.Int16, NullHenkan(dr("前死球").ToString))
            .Add("三振", DbType.Int16, NullHenkan(dr("前三振").ToString))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("前盗塁").ToString))
            .Add("残塁", DbType.Int16, NullHenkan(dr("前残塁").ToString))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("前打撃妨").ToString))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("前本塁打").ToString))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("前三塁打").ToString))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("前二塁打").ToString))
            .Add("補殺", DbType.Int16, NullHenkan(dr("前補殺").ToString))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("前刺殺").ToString))
            .Add("失策", DbType.Int16, NullHenkan(dr("前失策").ToString))

            .Add("試合番号", DbType.Int16, NullHenkan(dr("前試合番号").ToString))
            .Add("試合日", DbType.String, NullHenkan(dr("前試合日").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("前チーム番号").ToString))
            .Add("区分", DbType.Int16, NullHenkan(dr("前区分").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("前背番号").ToString))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT")
            ' The alias gives the result the same column name that FillByAll returns, so both
            ' results can be read by the same column name.
            .AppendLine("    後通算成績番号 AS 通算成績番号")
            .AppendLine("FROM")
            .AppendLine("    通算成績履歴")
            .AppendLine("WHERE")
            .AppendLine("    前大会名       = :大会名")
            .AppendLine("AND 前チーム名     = :チーム名")
            .AppendLine("AND 前選手名       = :選手名")

            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .AppendLine("AND 前左           = :左")
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .AppendLine("AND 前位置１       = :位置１")
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .AppendLine("AND 前位置２       = :位置２")
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .AppendLine("AND 前位置３       = :位置３")
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .AppendLine("AND 前位置END      = :位置END")
            End If

            .AppendLine("AND 前打席数       = :打席数")
            .AppendLine("AND 前打数         = :打数")
            .AppendLine("AND 前安打         = :安打")
            .AppendLine("AND 前得点         = :得点")
            .AppendLine("AND 前打点         = :打点")
            .AppendLine("AND 前犠牲打バント = :犠牲打バント")
            .AppendLine("AND 前犠牲打フライ = :犠牲打フライ")
            .AppendLine("AND 前四球         = :四球")
            .AppendLine("AND 前死球         = :死球")
            .AppendLine("AND 前三振         = :三振")
            .AppendLine("AND 前盗塁         = :盗塁")
            .AppendLine("AND 前残塁         = :残塁")
            .AppendLine("AND 前打撃妨       = :打撃妨")
            .AppendLine("AND 前本塁打       = :本塁打")
            .AppendLine("AND 前三塁打       = :三塁打")
            .AppendLine("AND 前二塁打       = :二塁打")
            .AppendLine("AND 前補殺         = :補殺")
            .AppendLine("AND 前刺殺         = :刺殺")
            .AppendLine("AND 前失策         = :失策")
            .AppendLine("AND 前試合番号     = :試合番号")
            .AppendLine("AND 前試合日       = :試合日")
            .AppendLine("AND 前チーム番号   = :チーム番号")
            .AppendLine("AND 前区分         = :区分")
            .AppendLine("AND 前背番号       = :背番号")
            ' The result is sorted so that the largest after-number comes first. A caller that
            ' reads only the first row, when several entries share one before-image, gets that
            ' largest number.
            .AppendLine(" ORDER BY ")
            .AppendLine(" 後通算成績番号 DESC ")

        End With

        Return DoFill(sql.ToString(), params)

    End Function


    ''' <summary>通算成績の更新(1件)</summary>
    ''' <remarks>更新した件数を返す</remarks> 
    Friend Function Update(ByVal dr As DataRow _
                            , ByVal updateKbn As String) As Integer

        ' Rewrites 通算成績 rows from a before-image to an after-image. Every column is SET from the 後
        ' values, and the rows are found by the 前 values, with the optional columns matched only
        ' when non-empty, as in FillByAll. Every stored row equal to the before-image is changed,
        ' and DoUpdate's result is returned.
        Dim params As New FxParameterList

        With params
            .Add("後大会名", DbType.String, NullHenkan(dr("後大会名").ToString))
            .Add("後チーム名", DbType.String, NullHenkan(dr("後チーム名").ToString))
            .Add("後選手名", DbType.String, NullHenkan(dr("後選手名").ToString))
            ' An empty 後通算成績番号 falls back to the trimmed 前通算成績番号, so an edit that leaves the
            ' number blank keeps the old one. Example: 前 '12' with 後 '' stores '12'; 前 '12' with 後
            ' ' 15 ' stores '15'. Only when both are empty is NULL written.
            If Not String.IsNullOrEmpty(dr("後通算成績番号").ToString) Then
                .Add("後通算成績番号", DbType.String, NullHenkan(Trim(dr("後通算成績番号").ToString)))
            Else
                .Add("後通算成績番号", DbType.String, NullHenkan(Trim(dr("前通算成績番号").ToString)))
            End If
            ' The other 後 values are written exactly as given. An empty 後左 or 後 position is
            ' therefore written as NULL and clears that column.
            .Add("後左", DbType.String, NullHenkan(dr("後左").ToString))
            .Add("後位置１", DbType.String, NullHenkan(dr("後位置１").ToString))
            .Add("後位置２", DbType.String, NullHenkan(dr("後位置２").ToString))
            .Add("後位置３", DbType.String, NullHenkan(dr("後位置３").ToString))
            .Add("後位置END", DbType.String, NullHenkan(dr("後位置END").ToString))
            .Add("後打席数", DbType.Int16, NullHenkan(dr("後打席数").ToString))
            .Add("後打数", DbType.Int16, NullHenkan(dr("後打数").ToString))
            .Add("後安打", DbType.Int16, NullHenkan(dr("後安打").ToString))
            .Add("後得点", DbType.Int16, NullHenkan(dr("後得点").ToString))
            .Add("後打点", DbType.Int16, NullHenkan(dr("後打点").ToString))
            .Add("後犠牲打バント", DbType.Int16, NullHenkan(dr("後犠牲打バント").ToString))
            .Add("後犠牲打フライ", DbType.Int16, NullHenkan(dr("後犠牲打フライ").ToString))
            .Add("後四球", DbType.Int16, NullHenkan(dr("後四球").ToString))
            .Add("後死球", DbType.Int16, NullHenkan(dr("後死球").ToString))
            .Add("後三振", DbType.Int16, NullHenkan(dr("後三振").ToString))
            .Add("後盗塁", DbType.Int16, NullHenkan(dr("後盗塁").ToString))
            .Add("後残塁", DbType.Int16, NullHenkan(dr("後残塁").ToString))
            .Add("後打撃妨", DbType.Int16, NullHenkan(dr("後打撃妨").ToString))
            .Add("後本塁打", DbType.Int16, NullHenkan(dr("後本塁打").ToString))
            .Add("後三塁打", DbType.Int16, NullHenkan(dr("後三塁打").ToString))
            .Add("後二塁打", DbType.Int16, NullHenkan(dr("後二塁打").ToString))
            .Add("後補殺", DbType.Int16, NullHenkan(dr("後補殺").ToString))
            .Add("後刺殺", DbType.Int16, NullHenkan(dr("後刺殺").ToString))
            .Add("後失策", DbType.Int16, NullHenkan(dr("後失策").ToString))
            .Add("後試合番号", DbType.Int16, NullHenkan(dr("後試合番号").ToString))
            .Add("後試合日", DbType.String, NullHenkan(dr("後試合日").ToString))
            .Add("後チーム番号", DbType.Int16, NullHenkan(dr("後チーム番号").ToString))
            .Add("後区分", DbType.Int16, NullHenkan(dr("後区分").ToString))
            .Add("後背番号", DbType.String, NullHenkan(dr("後背番号").ToString))

            .Add("前大会名", DbType.String, NullHenkan(dr("前大会名").ToString))
            .Add("前チーム名", DbType.String, NullHenkan(dr("前チーム名").ToString))
            .Add("前選手名", DbType.String, NullHenkan(dr("前選手名").ToString))

            ' Only the 前 values that are compared need a parameter. These tests must match the
            ' tests on the WHERE lines further down.
            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .Add("前左", DbType.String, NullHenkan(dr("前左").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .Add("前位置１", DbType.String, NullHenkan(dr("前位置１").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .Add("前位置２", DbType.String, NullHenkan(dr("前位置２").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .Add("前位置３", DbType.String, NullHenkan(dr("前位置３").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .Add("前位置END", DbType.String, NullHenkan(dr("前位置END").ToString))
            End If

            .Add("前打席数", DbType.Int16, NullHenkan(dr("前打席数").ToString))
            .Add("前打数", DbType.Int16, NullHenkan(dr("前打数").ToString))
            .Add("前安打", DbType.Int16, NullHenkan(dr("前安打").ToString))
            .Add("前得点", DbType.Int16, NullHenkan(dr("前得点").ToString))
            .Add("前打点", DbType.Int16, NullHenkan(dr("前打点").ToString))
            .Add("前犠牲打バント", DbType.Int16, NullHenkan(dr("前犠牲打バント").ToString))
            .Add("前犠牲打フライ", DbType.Int16, NullHenkan(dr("前犠牲打フライ").ToString))
            .Add("前四球", DbType.Int16, NullHenkan(dr("前四球").ToString))
            .Add("前死球", DbType.Int16, NullHenkan(dr("前死球").ToString))
            .Add("前三振", DbType.Int16, NullHenkan(dr("前三振").ToString))
            .Add("前盗塁", DbType.Int16, NullHenkan(dr("前盗塁").ToString))
            .Add("前残塁", DbType.Int16, NullHenkan(dr("前残塁").ToString))
            .Add("前打撃妨", DbType.Int16, NullHenkan(dr("前打撃妨").ToString))
            .Add("前本塁打", DbType.Int16, NullHenkan(dr("前本塁打").ToString))
            .Add("前三塁打", DbType.Int16, NullHenkan(dr("前三塁打").ToString))
            .Add("前二塁打", DbType.Int16, NullHenkan(dr("前二塁打").ToString))
            .Add("前補殺", DbType.Int16, NullHenkan(dr("前補殺").ToString))
            .Add("前刺殺", DbType.Int16, NullHenkan(dr("前刺殺").ToString))
            .Add("前失策", DbType.Int16, NullHenkan(dr("前失策").ToString))
            .Add("前試合番号", DbType.Int16, NullHenkan(dr("前試合番号").ToString))
            .Add("前試合日", DbType.String, NullHenkan(dr("前試合日").ToString))
            .Add("前チーム番号", DbType.Int16, NullHenkan(dr("前チーム番号").ToString))
            .Add("前区分", DbType.Int16, NullHenkan(dr("前区分").ToString))
            .Add("前背番号", DbType.String, NullHenkan(dr("前背番号").ToString))
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("UPDATE 通算成績 SET")
            .AppendLine("    大会名       = :後大会名")
            .AppendLine(",   チーム名     = :後チーム名")
            .AppendLine(",   選手名       = :後選手名")
            ' SET writes the number chosen above, so the stored number changes only when a
            ' non-empty 後 value was supplied.
            .AppendLine(",   通算成績番号 = :後通算成績番号")
            .AppendLine(",   左           = :後左")
            .AppendLine(",   位置１       = :後位置１")
            .AppendLine(",   位置２       = :後位置２")
            .AppendLine(",   位置３       = :後位置３")
            .AppendLine(",   位置END      = :後位置END")
            .AppendLine(",   打席数       = :後打席数")
            .AppendLine(",   打数         = :後打数")
            .AppendLine(",   安打         = :後安打")
            .AppendLine(",   得点         = :後得点")
            .AppendLine(",   打点         = :後打点")
            .AppendLine(",   犠牲打バント = :後犠牲打バント")
            .AppendLine(",   犠牲打フライ = :後犠牲打フライ")
            .AppendLine(",   四球         = :後四球")
            .AppendLine(",   死球         = :後死球")
            .AppendLine(",   三振         = :後三振")
            .AppendLine(",   盗塁         = :後盗塁")
            .AppendLine(",   残塁         = :後残塁")
            .AppendLine(",   打撃妨       = :後打撃妨")
            .AppendLine(",   本塁打       = :後本塁打")
            .AppendLine(",   三塁打       = :後三塁打")
            .AppendLine(",   二塁打       = :後二塁打")
            .AppendLine(",   補殺         = :後補殺")
            .AppendLine(",   刺殺         = :後刺殺")
            .AppendLine(",   失策         = :後失策")
            .AppendLine(",   試合番号     = :後試合番号")
            .AppendLine(",   試合日       = :後試合日")
            .AppendLine(",   チーム番号   = :後チーム番号")
            .AppendLine(",   区分         = :後区分")
            .AppendLine(",   背番号       = :後背番号")
            .AppendLine("WHERE")
            .AppendLine("    大会名       = :前大会名")
            .AppendLine("AND チーム名     = :前チーム名")
            .AppendLine("AND 選手名       = :前選手名")
            ' This WHERE does not compare 通算成績番号, so the stored number plays no part in which rows
            ' are found.
            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .AppendLine("AND 左           = :前左")
            End If

            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .AppendLine("AND 位置１       = :前位置１")
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .AppendLine("AND 位置２       = :前位置２")
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .AppendLine("AND 位置３       = :前位置３")
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .AppendLine("AND 位置END      = :前位置END")
            End If

            .AppendLine("AND 打席数       = :前打席数")
            .AppendLine("AND 打数         = :前打数")
            .AppendLine("AND 安打         = :前安打")
            .AppendLine("AND 得点         = :前得点")
            .AppendLine("AND 打点         = :前打点")
            .AppendLine("AND 犠牲打バント = :前犠牲打バント")
            .AppendLine("AND 犠牲打フライ = :前犠牲打フライ")
            .AppendLine("AND 四球         = :前四球")
            .AppendLine("AND 死球         = :前死球")
            .AppendLine("AND 三振         = :前三振")
            .AppendLine("AND 盗塁         = :前盗塁")
            .AppendLine("AND 残塁         = :前残塁")
            .AppendLine("AND 打撃妨       = :前打撃妨")
            .AppendLine("AND 本塁打       = :前本塁打")
            .AppendLine("AND 三塁打       = :前三塁打")
            .AppendLine("AND 二塁打       = :前二塁打")
            .AppendLine("AND 補殺         = :前補殺")
            .AppendLine("AND 刺殺         = :前刺殺")
            .AppendLine("AND 失策         = :前失策")
            .AppendLine("AND 試合番号     = :前試合番号")
            .AppendLine("AND 試合日       = :前試合日")
            .AppendLine("AND チーム番号   = :前チーム番号")
            .AppendLine("AND 区分         = :前区分")
            .AppendLine("AND 背番号       = :前背番号")
        End With

        Return DoUpdate(sql.ToString(), params)

    End Function


    ''' <summary>
    ''' Sets a new 通算成績番号 on every 通算成績 row of the player identified by dr's 大会名, チーム名 and 背番号, and
    ''' also a new 選手名 when plaer_NM is non-empty. The match is narrowed by dr's 選手名 and current
    ''' 通算成績番号 only when those are non-empty. dr uses the unprefixed column names that
    ''' GroupByTaikaiNmAndTeamNmAndBackNoAndPlayerNm returns.
    ''' </summary>
    Friend Function UpdateTotalRecordNo(ByVal dr As DataRow _
                                        , ByVal totalRecordNo As String _
                                        , ByVal plaer_NM As String) As Integer
        Dim params As New FxParameterList

        With params
            ' An empty totalRecordNo is stored as NULL, which clears the number on all matched
            ' rows.
            .Add("新通算成績番号", DbType.String, NullHenkan(totalRecordNo))
            If Not String.IsNullOrEmpty(plaer_NM) Then
                ' plaer_NM is bound without NullHenkan. It is added only when non-empty, so a
                ' DBNull conversion is never needed for it.
                .Add("新選手名", DbType.String, plaer_NM)
            End If
            .Add("大会名", DbType.String, NullHenkan(dr("大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("チーム名").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString))
            ' An empty 選手名 or 通算成績番号 in dr drops that condition, so the update then covers every
            ' row with the same tournament, team and uniform number. Example: a line from
            ' GroupByTaikaiNmAndTeamNmAndBackNoAndPlayerNm shows a NULL number as '', so updating
            ' that line also updates rows of the same player that already have a number.
            If Not String.IsNullOrEmpty(dr("選手名").ToString) Then
                .Add("選手名", DbType.String, NullHenkan(dr("選手名").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("通算成績番号").ToString) Then
                .Add("通算成績番号", DbType.String, NullHenkan(dr("通算成績番号").ToString))
            End If
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("UPDATE 通算成績 SET")
            ' The name column is SET only under the same test that added :新選手名. The line and the
            ' parameter must stay tied together.
            .AppendLine("    通算成績番号 = :新通算成績番号")
            If Not String.IsNullOrEmpty(plaer_NM) Then
                .AppendLine("   ,選手名 = :新選手名")
            End If
            .AppendLine("WHERE")
            .AppendLine("    大会名       = :大会名")
            .AppendLine("AND チーム名     = :チーム名")
            .AppendLine("AND 背番号       = :背番号")
            If Not String.IsNullOrEmpty(dr("選手名").ToString) Then
                .AppendLine("AND 選手名 = :選手名")
            End If
            If Not String.IsNullOrEmpty(dr("通算成績番号").ToString) Then
                .AppendLine("AND 通算成績番号 = :通算成績番号")
            End If

        End With

        Return DoUpdate(sql.ToString(), params)


    End Function

    ''' <summary>通算成績の削除(1件)</summary>
    Friend Function Delete(ByVal dr As DataRow) As Integer

        ' Deletes the 通算成績 rows equal to dr's before-image. The WHERE tests are the same as in
        ' FillByAll, so the rows FillByAll finds for dr are exactly the rows removed. Every equal
        ' row is deleted, not only the first, and DoDelete's result is returned.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("前大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("前チーム名").ToString))
            .Add("選手名", DbType.String, NullHenkan(dr("前選手名").ToString))
            If Not String.IsNullOrEmpty(dr("前通算成績番号").ToString) Then
                .Add("通算成績番号", DbType.String, NullHenkan(dr("前通算成績番号").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .Add("左", DbType.String, NullHenkan(dr("前左").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .Add("位置１", DbType.String, NullHenkan(dr("前位置１").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .Add("位置２", DbType.String, NullHenkan(dr("前位置２").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .Add("位置３", DbType.String, NullHenkan(dr("前位置３").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .Add("位置END", DbType.String, NullHenkan(dr("前位置END").ToString))
            End If

            .Add("打席数", DbType.Int16, NullHenkan(dr("前打席数").ToString))
            .Add("打数", DbType.Int16, NullHenkan(dr("前打数").ToString))
            .Add("安打", DbType.Int16, NullHenkan(dr("前安打").ToString))
            .Add("得点", DbType.Int16, NullHenkan(dr("前得点").ToString))
            .Add("打点", DbType.Int16, NullHenkan(dr("前打点").ToString))
            .Add("犠牲打バント", DbType.Int16, NullHenkan(dr("前犠牲打バント").ToString))
            .Add("犠牲打フライ", DbType.Int16, NullHenkan(dr("前犠牲打フライ").ToString))
            .Add("四球", DbType.Int16, NullHenkan(dr("前四球").ToString))
            .Add("死球", DbType.Int16, NullHenkan(dr("前死球").ToString))
            .Add("三振", DbType.Int16, NullHenkan(dr("前三振").ToString))
            .Add("盗塁", DbType.Int16, NullHenkan(dr("前盗塁").ToString))
            .Add("残塁", DbType.Int16, NullHenkan(dr("前残塁").ToString))
            .Add("打撃妨", DbType.Int16, NullHenkan(dr("前打撃妨").ToString))
            .Add("本塁打", DbType.Int16, NullHenkan(dr("前本塁打").ToString))
            .Add("三塁打", DbType.Int16, NullHenkan(dr("前三塁打").ToString))
            .Add("二塁打", DbType.Int16, NullHenkan(dr("前二塁打").ToString))
            .Add("補殺", DbType.Int16, NullHenkan(dr("前補殺").ToString))
            .Add("刺殺", DbType.Int16, NullHenkan(dr("前刺殺").ToString))
            .Add("失策", DbType.Int16, NullHenkan(dr("前失策").ToString))

            .Add("試合番号", DbType.Int16, NullHenkan(dr("前試合番号").ToString))
            .Add("試合日", DbType.String, NullHenkan(dr("前試合日").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(dr("前チーム番号").ToString))
            .Add("区分", DbType.Int16, NullHenkan(dr("前区分").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("前背番号").ToString))
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            ' 'DELETE * FROM' is the Access form of DELETE; the * names no columns, and whole rows
            ' are removed.
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
            .AppendLine("WHERE")
            .AppendLine("    大会名       = :大会名")
            .AppendLine("AND チーム名     = :チーム名")
            .AppendLine("AND 選手名       = :選手名")
            If Not String.IsNullOrEmpty(dr("前通算成績番号").ToString) Then
                .AppendLine("AND 通算成績番号 = :通算成績番号")
            End If

            If Not String.IsNullOrEmpty(dr("前左").ToString) Then
                .AppendLine("AND 左           = :左")
            End If
            If Not String.IsNullOrEmpty(dr("前位置１").ToString) Then
                .AppendLine("AND 位置１       = :位置１")
            End If
            If Not String.IsNullOrEmpty(dr("前位置２").ToString) Then
                .AppendLine("AND 位置２       = :位置２")
            End If
            If Not String.IsNullOrEmpty(dr("前位置３").ToString) Then
                .AppendLine("AND 位置３       = :位置３")
            End If
            If Not String.IsNullOrEmpty(dr("前位置END").ToString) Then
                .AppendLine("AND 位置END      = :位置END")
            End If

            .AppendLine("AND 打席数       = :打席数")
            .AppendLine("AND 打数         = :打数")
            .AppendLine("AND 安打         = :安打")
            .AppendLine("AND 得点         = :得点")
            .AppendLine("AND 打点         = :打点")
            .AppendLine("AND 犠牲打バント = :犠牲打バント")
            .AppendLine("AND 犠牲打フライ = :犠牲打フライ")
            .AppendLine("AND 四球         = :四球")
            .AppendLine("AND 死球         = :死球")
            .AppendLine("AND 三振         = :三振")
            .AppendLine("AND 盗塁         = :盗塁")
            .AppendLine("AND 残塁         = :残塁")
            .AppendLine("AND 打撃妨       = :打撃妨")
            .AppendLine("AND 本塁打       = :本塁打")
            .AppendLine("AND 三塁打       = :三塁打")
            .AppendLine("AND 二塁打       = :二塁打")
            .AppendLine("AND 補殺         = :補殺")
            .AppendLine("AND 刺殺         = :刺殺")
            .AppendLine("AND 失策         = :失策")
            .AppendLine("AND 試合番号     = :試合番号")
            .AppendLine("AND 試合日       = :試合日")
            .AppendLine("AND チーム番号   = :チーム番号")
            .AppendLine("AND 区分         = :区分")
            .AppendLine("AND 背番号       = :背番号")
        End With

        Return DoDelete(sql.ToString(), params)

    End Function

    ''' <summary>通算成績の削除(All)</summary>
    Friend Function DeleteAll() As Integer

        ' There is no WHERE clause, so every 通算成績 row is removed. Nothing here copies the rows to
        ' 通算成績履歴 first.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    通算成績")
        End With

        Return DoDelete(sql.ToString())

    End Function
    ''' <summary>通算成績履歴の削除(All)</summary>
    Friend Function Delete_RIREKI_All() As Integer

        ' Removes every 通算成績履歴 row. DeleteHis sends an equivalent statement in the plain DELETE
        ' FROM form.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    通算成績履歴")
        End With

        Return DoDelete(sql.ToString())

    End Function
    ''' <summary>通算成績履歴の検索</summary>
    Friend Function FillBySyoriZumiFlg() As DataTable

        ' Returns the 通算成績履歴 entries whose 処理済フラグ is 0, in ascending SEQ order, with every before
        ' and after column. SEQ is used only for ordering and is not returned.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    処理名")
            .AppendLine(",   処理区分")
            .AppendLine(",   処理済フラグ")
            .AppendLine(",   前大会名")
            .AppendLine(",   前試合番号")
            ' In an Access FORMAT date pattern, 'mm' means month, so both 試合日 columns come back as
            ' zero-padded year/month/day text, not as date values. Insert and Update later pass
            ' this text on as a string parameter.
            .AppendLine(",   FORMAT(前試合日, 'yyyy/mm/dd') AS 前試合日")
            .AppendLine(",   前チーム番号")
            .AppendLine(",   前チーム名")
            .AppendLine(",   前背番号")
            .AppendLine(",   前選手名")
            .AppendLine(",   前通算成績番号")
            .AppendLine(",   前区分")

            .AppendLine(",   前左")
            .AppendLine(",   前位置１")
            .AppendLine(",   前位置２")
            .AppendLine(",   前位置３")
            .AppendLine(",   前位置END")
            .AppendLine(",   前打席数")
            .AppendLine(",   前打数")
            .AppendLine(",   前安打")
            .AppendLine(",   前得点")
            .AppendLine(",   前打点")
            .AppendLine(",   前犠牲打バント")
            .AppendLine(",   前犠牲打フライ")
            .AppendLine(",   前四球")
            .AppendLine(",   前死球")
            .AppendLine(",   前三振")
            .AppendLine(",   前盗塁")
            .AppendLine(",   前残塁")
            .AppendLine(",   前打撃妨")
            .AppendLine(",   前本塁打")
            .AppendLine(",   前三塁打")
            .AppendLine(",   前二塁打")
            .AppendLine(",   前補殺")
            .AppendLine(",   前刺殺")
            .AppendLine(",   前失策")

            .AppendLine(",   後大会名")
            .AppendLine(",   後試合番号")
            .AppendLine(",   FORMAT(後試合日, 'yyyy/mm/dd') AS 後試合日")
            .AppendLine(",   後チーム番号")
            .AppendLine(",   後チーム名")
            .AppendLine(",   後背番号")
            .AppendLine(",   後選手名")
            .AppendLine(",   後通算成績番号")
            .AppendLine(",   後区分")

            .AppendLine(",   後左")
            .AppendLine(",   後位置１")
            .AppendLine(",   後位置２")
            .AppendLine(",   後位置３")
            .AppendLine(",   後位置END")
            .AppendLine(",   後打席数")
            .AppendLine(",   後打数")
            .AppendLine(",   後安打")
            .AppendLine(",   後得点")
            .AppendLine(",   後打点")
            .AppendLine(",   後犠牲打バント")
            .AppendLine(",   後犠牲打フライ")
            .AppendLine(",   後四球")
            .AppendLine(",   後死球")
            .AppendLine(",   後三振")
            .AppendLine(",   後盗塁")
            .AppendLine(",   後残塁")
            .AppendLine(",   後打撃妨")
            .AppendLine(",   後本塁打")
            .AppendLine(",   後三塁打")
            .AppendLine(",   後二塁打")
            .AppendLine(",   後補殺")
            .AppendLine(",   後刺殺")
            .AppendLine(",   後失策")

            .AppendLine("FROM")
            .AppendLine("    通算成績履歴")
            .AppendLine("WHERE")
            ' Only unprocessed entries are returned. UpdateHisSyoriZumiFlg and
            ' UpdateHisSyoriZumiFlg_ALL change the flag that decides which rows come back here.
            .AppendLine("    処理済フラグ = 0")
            .AppendLine("ORDER BY")
            .AppendLine("    SEQ")
        End With

        Return DoFill(sql.ToString())

    End Function

    ''' <summary>通算成績履歴の登録</summary>
    ''' <param name="dt">追加データ</param>
    ''' <returns>登録件数を返す</returns>
    Friend Function InsertHis(ByVal syoriKbn As String _
                                , ByVal syoriNm As String _
                                , ByVal dt As DataTable) As Integer

        ' Builds an insert into 通算成績履歴 whose process name and process kind are fixed for the whole
        ' call, with both flags set to 0. Only the 前/後 columns use placeholders, and DoInsert
        ' receives the statement together with dt.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("INSERT INTO 通算成績履歴(")
            .AppendLine("    処理名")
            .AppendLine(",   処理区分")
            .AppendLine(",   処理済フラグ")
            .AppendLine(",   前大会名")
            .AppendLine(",   前試合番号")
            .AppendLine(",   前試合日")
            .AppendLine(",   前チーム番号")
            .AppendLine(",   前チーム名")
            .AppendLine(",   前背番号")
            .AppendLine(",   前選手名")
            .AppendLine(",   前通算成績番号")
            .AppendLine(",   前区分")

            .AppendLine(",   前左")
            .AppendLine(",   前位置１")
            .AppendLine(",   前位置２")
            .AppendLine(",   前位置３")
            .AppendLine(",   前位置END")
            .AppendLine(",   前打席数")
            .AppendLine(",   前打数")
            .AppendLine(",   前安打")
            .AppendLine(",   前得点")
            .AppendLine(",   前打点")
            .AppendLine(",   前犠牲打バント")
            .AppendLine(",   前犠牲打フライ")
            .AppendLine(",   前四球")
            .AppendLine(",   前死球")
            .AppendLine(",   前三振")
            .AppendLine(",   前盗塁")
            .AppendLine(",   前残塁")
            .AppendLine(",   前打撃妨")
            .AppendLine(",   前本塁打")
            .AppendLine(",   前三塁打")
            .AppendLine(",   前二塁打")
            .AppendLine(",   前補殺")
            .AppendLine(",   前刺殺")
            .AppendLine(",   前失策")

            .AppendLine(",   後大会名")
            .AppendLine(",   後試合番号")
            .AppendLine(",   後試合日")
            .AppendLine(",   後チーム番号")
            .AppendLine(",   後チーム名")
            .AppendLine(",   後背番号")
            .AppendLine(",   後選手名")
            .AppendLine(",   後通算成績番号")
            .AppendLine(",   後区分")

            .AppendLine(",   後左")
            .AppendLine(",   後位置１")
            .AppendLine(",   後位置２")
            .AppendLine(",   後位置３")
            .AppendLine(",   後位置END")
            .AppendLine(",   後打席数")
            .AppendLine(",   後打数")
            .AppendLine(",   後安打")
            .AppendLine(",   後得点")
            .AppendLine(",   後打点")
            .AppendLine(",   後犠牲打バント")
            .AppendLine(",   後犠牲打フライ")
            .AppendLine(",   後四球")
            .AppendLine(",   後死球")
            .AppendLine(",   後三振")
            .AppendLine(",   後盗塁")
            .AppendLine(",   後残塁")
            .AppendLine(",   後打撃妨")
            .AppendLine(",   後本塁打")
            .AppendLine(",   後三塁打")
            .AppendLine(",   後二塁打")
            .AppendLine(",   後補殺")
            .AppendLine(",   後刺殺")
            .AppendLine(",   後失策")

            ' 取込み済フラグ is a separate flag from 処理済フラグ; no method of this class reads it.
            .AppendLine(",   取込み済フラグ")
            .AppendLine(")VALUES(")
            ' syoriNm is written into the SQL text itself, with each single quote doubled so the
            ' literal stays closed. Example: ab'c becomes 'ab''c'.
            .AppendLine("    '" & Replace(syoriNm, "'", "''") & "'")
            ' Val reads the leading number of syoriKbn, so '2' gives 2, '3x' gives 3, and '' or
            ' text without leading digits gives 0. The result is always a numeric literal.
            .AppendLine(",   " & CStr(Val(syoriKbn)))
            ' 処理済フラグ starts at 0, so FillBySyoriZumiFlg returns the new entries until their flag
            ' is changed.
            .AppendLine(",   0")
            .AppendLine(",   :前大会名")
            .AppendLine(",   :前試合番号")
            .AppendLine(",   :前試合日")
            .AppendLine(",   :前チーム番号")
            .AppendLine(",   :前チーム名")
            .AppendLine(",   :前背番号")
            .AppendLine(",   :前選手名")
            .AppendLine(",   :前通算成績番号")
            .AppendLine(",   :前区分")

            .AppendLine(",   :前左")
            .AppendLine(",   :前位置１")
            .AppendLine(",   :前位置２")
            .AppendLine(",   :前位置３")
            .AppendLine(",   :前位置END")
            .AppendLine(",   :前打席数")
            .AppendLine(",   :前打数")
            .AppendLine(",   :前安打")
            .AppendLine(",   :前得点")
            .AppendLine(",   :前打点")
            .AppendLine(",   :前犠牲打バント")
            .AppendLine(",   :前犠牲打フライ")
            .AppendLine(",   :前四球")
            .AppendLine(",   :前死球")
            .AppendLine(",   :前三振")
            .AppendLine(",   :前盗塁")
            .AppendLine(",   :前残塁")
            .AppendLine(",   :前打撃妨")
            .AppendLine(",   :前本塁打")
            .AppendLine(",   :前三塁打")
            .AppendLine(",   :前二塁打")
            .AppendLine(",   :前補殺")
            .AppendLine(",   :前刺殺")
            .AppendLine(",   :前失策")

            .AppendLine(",   :後大会名")
            .AppendLine(",   :後試合番号")
            .AppendLine(",   :後試合日")
            .AppendLine(",   :後チーム番号")
            .AppendLine(",   :後チーム名")
            .AppendLine(",   :後背番号")
            .AppendLine(",   :後選手名")
            .AppendLine(",   :後通算成績番号")
            .AppendLine(",   :後区分")

            .AppendLine(",   :後左")
            .AppendLine(",   :後位置１")
            .AppendLine(",   :後位置２")
            .AppendLine(",   :後位置３")
            .AppendLine(",   :後位置END")
            .AppendLine(",   :後打席数")
            .AppendLine(",   :後打数")
            .AppendLine(",   :後安打")
            .AppendLine(",   :後得点")
            .AppendLine(",   :後打点")
            .AppendLine(",   :後犠牲打バント")
            .AppendLine(",   :後犠牲打フライ")
            .AppendLine(",   :後四球")
            .AppendLine(",   :後死球")
            .AppendLine(",   :後三振")
            .AppendLine(",   :後盗塁")
            .AppendLine(",   :後残塁")
            .AppendLine(",   :後打撃妨")
            .AppendLine(",   :後本塁打")
            .AppendLine(",   :後三塁打")
            .AppendLine(",   :後二塁打")
            .AppendLine(",   :後補殺")
            .AppendLine(",   :後刺殺")
            .AppendLine(",   :後失策")

            ' The final literal 0 fills 取込み済フラグ, the last column in the list.
            .AppendLine(",   0")
            .AppendLine(")")

        End With

        Return DoInsert(sql.ToString(), dt)

    End Function

    ''' <summary>通算成績履歴の登録</summary>
    ''' <param name="dt">追加データ</param>
    ''' <returns>登録件数を返す</returns>
    Friend Function InsertHis(ByVal dt As DataTable) As Integer

        ' Same column list as the other overload, but every value, including 処理名, 処理区分 and both
        ' flags, comes from a placeholder. dt has to supply all of them, and nothing is forced to
        ' 0 here.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("INSERT INTO 通算成績履歴(")
            .AppendLine("    処理名")
            .AppendLine(",   処理区分")
            .AppendLine(",   処理済フラグ")
            .AppendLine(",   前大会名")
            .AppendLine(",   前試合番号")
            .AppendLine(",   前試合日")
            .AppendLine(",   前チーム番号")
            .AppendLine(",   前チーム名")
            .AppendLine(",   前背番号")
            .AppendLine(",   前選手名")
            .AppendLine(",   前通算成績番号")
            .AppendLine(",   前区分")

            .AppendLine(",   前左")
            .AppendLine(",   前位置１")
            .AppendLine(",   前位置２")
            .AppendLine(",   前位置３")
            .AppendLine(",   前位置END")
            .AppendLine(",   前打席数")
            .AppendLine(",   前打数")
            .AppendLine(",   前安打")
            .AppendLine(",   前得点")
            .AppendLine(",   前打点")
            .AppendLine(",   前犠牲打バント")
            .AppendLine(",   前犠牲打フライ")
            .AppendLine(",   前四球")
            .AppendLine(",   前死球")
            .AppendLine(",   前三振")
            .AppendLine(",   前盗塁")
            .AppendLine(",   前残塁")
            .AppendLine(",   前打撃妨")
            .AppendLine(",   前本塁打")
            .AppendLine(",   前三塁打")
            .AppendLine(",   前二塁打")
            .AppendLine(",   前補殺")
            .AppendLine(",   前刺殺")
            .AppendLine(",   前失策")

            .AppendLine(",   後大会名")
            .AppendLine(",   後試合番号")
            .AppendLine(",   後試合日")
            .AppendLine(",   後チーム番号")
            .AppendLine(",   後チーム名")
            .AppendLine(",   後背番号")
            .AppendLine(",   後選手名")
            .AppendLine(",   後通算成績番号")
            .AppendLine(",   後区分")

            .AppendLine(",   後左")
            .AppendLine(",   後位置１")
            .AppendLine(",   後位置２")
            .AppendLine(",   後位置３")
            .AppendLine(",   後位置END")
            .AppendLine(",   後打席数")
            .AppendLine(",   後打数")
            .AppendLine(",   後安打")
            .AppendLine(",   後得点")
            .AppendLine(",   後打点")
            .AppendLine(",   後犠牲打バント")
            .AppendLine(",   後犠牲打フライ")
            .AppendLine(",   後四球")
            .AppendLine(",   後死球")
            .AppendLine(",   後三振")
            .AppendLine(",   後盗塁")
            .AppendLine(",   後残塁")
            .AppendLine(",   後打撃妨")
            .AppendLine(",   後本塁打")
            .AppendLine(",   後三塁打")
            .AppendLine(",   後二塁打")
            .AppendLine(",   後補殺")
            .AppendLine(",   後刺殺")
            .AppendLine(",   後失策")

            .AppendLine(",   取込み済フラグ")
            .AppendLine(")VALUES(")
            .AppendLine("    :処理名")
            .AppendLine(",   :処理区分")
            .AppendLine(",   :処理済フラグ")
            .AppendLine(",   :前大会名")
            .AppendLine(",   :前試合番号")
            .AppendLine(",   :前試合日")
            .AppendLine(",   :前チーム番号")
            .AppendLine(",   :前チーム名")
            .AppendLine(",   :前背番号")
            .AppendLine(",   :前選手名")
            .AppendLine(",   :前通算成績番号")
            .AppendLine(",   :前区分")

            .AppendLine(",   :前左")
            .AppendLine(",   :前位置１")
            .AppendLine(",   :前位置２")
            .AppendLine(",   :前位置３")
            .AppendLine(",   :前位置END")
            .AppendLine(",   :前打席数")
            .AppendLine(",   :前打数")
            .AppendLine(",   :前安打")
            .AppendLine(",   :前得点")
            .AppendLine(",   :前打点")
            .AppendLine(",   :前犠牲打バント")
            .AppendLine(",   :前犠牲打フライ")
            .AppendLine(",   :前四球")
            .AppendLine(",   :前死球")
            .AppendLine(",   :前三振")
            .AppendLine(",   :前盗塁")
            .AppendLine(",   :前残塁")
            .AppendLine(",   :前打撃妨")
            .AppendLine(",   :前本塁打")
            .AppendLine(",   :前三塁打")
            .AppendLine(",   :前二塁打")
            .AppendLine(",   :前補殺")
            .AppendLine(",   :前刺殺")
            .AppendLine(",   :前失策")

            .AppendLine(",   :後大会名")
            .AppendLine(",   :後試合番号")
            .AppendLine(",   :後試合日")
            .AppendLine(",   :後チーム番号")
            .AppendLine(",   :後チーム名")
            .AppendLine(",   :後背番号")
            .AppendLine(",   :後選手名")
            .AppendLine(",   :後通算成績番号")
            .AppendLine(",   :後区分")

            .AppendLine(",   :後左")
            .AppendLine(",   :後位置１")
            .AppendLine(",   :後位置２")
            .AppendLine(",   :後位置３")
            .AppendLine(",   :後位置END")
            .AppendLine(",   :後打席数")
            .AppendLine(",   :後打数")
            .AppendLine(",   :後安打")
            .AppendLine(",   :後得点")
            .AppendLine(",   :後打点")
            .AppendLine(",   :後犠牲打バント")
            .AppendLine(",   :後犠牲打フライ")
            .AppendLine(",   :後四球")
            .AppendLine(",   :後死球")
            .AppendLine(",   :後三振")
            .AppendLine(",   :後盗塁")
            .AppendLine(",   :後残塁")
            .AppendLine(",   :後打撃妨")
            .AppendLine(",   :後本塁打")
            .AppendLine(",   :後三塁打")
            .AppendLine(",   :後二塁打")
            .AppendLine(",   :後補殺")
            .AppendLine(",   :後刺殺")
            .AppendLine(",   :後失策")
            .AppendLine(",   :取込み済フラグ")
            .AppendLine(")")

        End With

        Return DoInsert(sql.ToString(), dt)

    End Function


    ''' <summary>通算成績履歴の処理済フラグ更新</summary>
    ''' <param name="syoriKbn">処理区分</param>
    ''' <returns>更新件数を返す</returns>
    Friend Function UpdateHisSyoriZumiFlg(ByVal syoriKbn As String) As Integer

        ' Changes 処理済フラグ for a whole group of entries in one statement. With syoriKbn '0', entries
        ' flagged 1 are set back to 0; with any other value, entries flagged 0 are set to 1.
        ' Example: after a call with '1', FillBySyoriZumiFlg returns nothing until a call with '0'
        ' resets those entries.
        Dim params As New FxParameterList

        With params
            ' Only the exact string '0' takes the reset branch. '00', ' 0' or '' fall to the else
            ' branch and mark entries as processed.
            If syoriKbn = "0" Then
                .Add("前処理済フラグ", DbType.Int16, 0)
                .Add("後処理済フラグ", DbType.Int16, 1)
            Else
                .Add("前処理済フラグ", DbType.Int16, 1)
                .Add("後処理済フラグ", DbType.Int16, 0)
            End If
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("UPDATE 通算成績履歴 SET")
            ' SET uses :前処理済フラグ and WHERE uses :後処理済フラグ, so the 前 value is the new flag and the 後
            ' value is the one being replaced.
            .AppendLine("    処理済フラグ = :前処理済フラグ")
            .AppendLine("WHERE")
            .AppendLine("    処理済フラグ = :後処理済フラグ")
        End With

        Return DoUpdate(sql.ToString(), params)

    End Function

    ''' <summary>通算成績履歴の処理済フラグ更新</summary>
    ''' <returns>更新件数を返す</returns>
    Friend Function UpdateHisSyoriZumiFlg_ALL() As Integer

        ' Sets 処理済フラグ to 0 on every history entry, with no condition, so all entries come back
        ' from FillBySyoriZumiFlg again.
        Dim params As New FxParameterList

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("UPDATE 通算成績履歴 SET")
            ' The concatenation produces 処理済フラグ = '0', a quoted literal in the SQL text.
            ' UpdateHisSyoriZumiFlg binds the same flag as an Int16 parameter instead.
            .AppendLine("    処理済フラグ = '" & "0" & "'")
        End With

        Return DoUpdate(sql.ToString())

    End Function

    ''' <summary>通算成績履歴の全件削除</summary>
    ''' <returns>削除件数を返す</returns>
    Friend Function DeleteHis() As Integer

        ' Removes every 通算成績履歴 row, with no condition, and returns DoDelete's result.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("DELETE FROM 通算成績履歴")
        End With

        Return DoDelete(sql.ToString())

    End Function

    ''' <summary>通算成績の削除</summary>
    ''' <returns>削除件数を返す</returns>
    Friend Function Delete_Tsusan_seiseki(ByVal dr As DataRow) As Integer


        ' Deletes every 通算成績 row of one player identity. dr holds the unprefixed 大会名, チーム名, 背番号,
        ' 選手名 and 通算成績番号 in the shape that GroupByTaikaiNmAndTeamNmAndBackNoAndPlayerNm returns.
        ' DoDelete's result is returned.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("チーム名").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString))
            ' 選手名 and 通算成績番号 get a parameter only when non-empty. The SQL tests below use
            ' NullHenkan(...).ToString = "", which is true for the same values, because NullHenkan
            ' turns empty text into DBNull and DBNull.Value.ToString is empty.
            If Not String.IsNullOrEmpty(dr("選手名").ToString) Then
                .Add("選手名", DbType.String, NullHenkan(dr("選手名").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("通算成績番号").ToString) Then
                .Add("通算成績番号", DbType.String, NullHenkan(Trim(dr("通算成績番号").ToString)))
            End If
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine(" DELETE FROM 通算成績 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 大会名 = :大会名 ")
            .AppendLine(" AND ")
            .AppendLine(" チーム名 = :チーム名 ")
            .AppendLine(" AND ")
            .AppendLine(" 背番号 = :背番号 ")

            ' Unlike UpdateTotalRecordNo, an empty 選手名 does not drop the name condition. It
            ' restricts the delete to rows whose name is NULL or zero-length. Example: with 選手名
            ' '', the unnamed rows of that uniform number are deleted, and a named row for the
            ' same number is kept.
            If NullHenkan(dr("選手名").ToString).ToString = "" Then
                .AppendLine(" AND ")
                .AppendLine(" (選手名 IS NULL OR 選手名 = '') ")
            Else
                .AppendLine(" AND ")
                .AppendLine(" 選手名 = :選手名 ")
            End If
            ' An empty 通算成績番号 adds no condition at all, so the matched rows are deleted whatever
            ' number they hold.
            If NullHenkan(dr("通算成績番号").ToString).ToString = "" Then
            Else
                .AppendLine(" AND ")
                .AppendLine(" 通算成績番号 = :通算成績番号 ")
            End If
        End With

        Return DoDelete(sql.ToString(), params)
    End Function

    ''' <summary>通算成績履歴の削除</summary>
    ''' <returns>削除件数を返す</returns>
    Friend Function Delete_Tsusan_seiseki_Rireki(ByVal dr As DataRow) As Integer

        ' Removes 通算成績履歴 entries whose before side or after side names this player identity. Each
        ' side uses the same name and number rules as Delete_Tsusan_seiseki. The two groups are
        ' joined by OR, and each placeholder appears in both groups while being added to the list
        ' only once.
        Dim params As New FxParameterList

        With params
            .Add("大会名", DbType.String, NullHenkan(dr("大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("チーム名").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString))
            If Not String.IsNullOrEmpty(dr("選手名").ToString) Then
                .Add("選手名", DbType.String, NullHenkan(dr("選手名").ToString))
            End If
            If Not String.IsNullOrEmpty(dr("通算成績番号").ToString) Then
                .Add("通算成績番号", DbType.String, NullHenkan(Trim(dr("通算成績番号").ToString)))
            End If
        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine(" DELETE FROM 通算成績履歴 ")
            .AppendLine(" WHERE ")
            .AppendLine(" ( ")
            .AppendLine(" 前大会名 = :大会名 ")
            .AppendLine(" AND ")
            .AppendLine(" 前チーム名 = :チーム名 ")
            .AppendLine(" AND ")
            .AppendLine(" 前背番号 = :背番号 ")

            ' The empty-name test is repeated for each side, so both the 前選手名 group and the 後選手名
            ' group accept NULL or zero-length names when dr's name is empty.
            If NullHenkan(dr("選手名").ToString).ToString = "" Then
                .AppendLine(" AND ")
                .AppendLine(" (前選手名 IS NULL OR 前選手名 = '' ) ")
            Else
                .AppendLine(" AND ")
                .AppendLine(" 前選手名 = :選手名 ")
            End If

            If NullHenkan(dr("通算成績番号").ToString).ToString = "" Then
            Else
                .AppendLine(" AND ")
                .AppendLine(" 前通算成績番号 = :通算成績番号 ")
            End If

            ' Closes the before-side group. Because of the OR below, an entry is also removed when
            ' only its after side matches, for example when its before side names a different
            ' tournament.
            .AppendLine(" ) ")
            .AppendLine(" OR ")
            .AppendLine(" ( ")
            .AppendLine(" 後大会名 = :大会名 ")
            .AppendLine(" AND ")
            .AppendLine(" 後チーム名 = :チーム名 ")
            .AppendLine(" AND ")
            .AppendLine(" 後背番号 = :背番号 ")

            If NullHenkan(dr("選手名").ToString).ToString = "" Then
                .AppendLine(" AND ")
                .AppendLine(" (後選手名 IS NULL OR 後選手名= '') ")
            Else
                .AppendLine(" AND ")
                .AppendLine(" 後選手名 = :選手名 ")
            End If


            If NullHenkan(dr("通算成績番号").ToString).ToString = "" Then
            Else
                .AppendLine(" AND ")
                .AppendLine(" 後通算成績番号 = :通算成績番号 ")
            End If
            .AppendLine(" ) ")

        End With

        Return DoDelete(sql.ToString(), params)
    End Function


    ''' <summary>通算成績履歴の通算成績番号更新</summary>
    ''' <returns>更新件数を返す</returns>
    Friend Function update_Tsusan_seiseki_Rireki(ByVal dr As DataRow, ByVal Tsusan_No As String) As Integer


        ' Writes Tsusan_No into both 前通算成績番号 and 後通算成績番号 of each 通算成績履歴 entry whose before or
        ' after side matches dr's tournament, team, uniform number and name. No number condition
        ' is applied, so entries of that player are renumbered whatever number they had.
        Dim params As New FxParameterList

        With params
            ' Tsusan_No is trimmed, and blank text becomes NULL on both sides. Example: ' 15 ' is
            ' stored as '15', and '  ' is stored as NULL.
            .Add("前通算成績番号", DbType.String, NullHenkan(Trim(Tsusan_No)))
            .Add("後通算成績番号", DbType.String, NullHenkan(Trim(Tsusan_No)))
            .Add("大会名", DbType.String, NullHenkan(dr("大会名").ToString))
            .Add("チーム名", DbType.String, NullHenkan(dr("チーム名").ToString))
            .Add("背番号", DbType.String, NullHenkan(dr("背番号").ToString))
            If Not String.IsNullOrEmpty(dr("選手名").ToString) Then
                .Add("選手名", DbType.String, NullHenkan(dr("選手名").ToString))
            End If
        End With


        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine(" UPDATE ")
            .AppendLine(" 通算成績履歴 ")
            .AppendLine(" SET ")
            .AppendLine(" 前通算成績番号 = :前通算成績番号")
            .AppendLine(",後通算成績番号 = :後通算成績番号")
            .AppendLine(" WHERE ")
            .AppendLine(" ( ")
            .AppendLine(" 前大会名 = :大会名 ")
            .AppendLine(" AND ")
            .AppendLine(" 前チーム名 = :チーム名 ")
            .AppendLine(" AND ")
            .AppendLine(" 前背番号 = :背番号 ")

            ' An empty 選手名 matches entries whose name on that side is NULL or zero-length, the
            ' same rule as in Delete_Tsusan_seiseki_Rireki.
            If NullHenkan(dr("選手名").ToString).ToString = "" Then
                .AppendLine(" AND ")
                .AppendLine(" (前選手名 IS NULL OR 前選手名 = '' ) ")
            Else
                .AppendLine(" AND ")
                .AppendLine(" 前選手名 = :選手名 ")
            End If

            .AppendLine(" ) ")
            .AppendLine(" OR ")
            .AppendLine(" ( ")
            .AppendLine(" 後大会名 = :大会名 ")
            .AppendLine(" AND ")
            .AppendLine(" 後チーム名 = :チーム名 ")
            .AppendLine(" AND ")
            .AppendLine(" 後背番号 = :背番号 ")

            If NullHenkan(dr("選手名").ToString).ToString = "" Then
                .AppendLine(" AND ")
                .AppendLine(" (後選手名 IS NULL OR 後選手名= '') ")
            Else
                .AppendLine(" AND ")
                .AppendLine(" 後選手名 = :選手名 ")
            End If

            .AppendLine(" ) ")

        End With

        Return DoUpdate(sql.ToString(), params)
    End Function

    ''' <summary>全チームの選手成績検索</summary>
    ''' <returns>DataTable</returns>
    Friend Function FillAllSensyuseiseki_ALL() As DataTable

        ' Reads every 選手成績 row with its team name and player name looked up, producing the column
        ' set of 通算成績. The LEFT JOINs keep a 選手成績 row even when no team or player matches; チーム名 or
        ' 選手名 is then NULL. The output names match, one for one, the columns and placeholders of
        ' InsertTsusanSeiseki.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" SELECT DISTINCTROW")
            .AppendLine(" 成績.大会名")
            .AppendLine(",成績.試合番号")
            .AppendLine(",成績.試合日")
            ' 先攻後攻 is not read from 選手成績; every row gets the text '0'.
            .AppendLine(",'0' AS 先攻後攻")
            .AppendLine(",成績.チーム番号")
            .AppendLine(",チーム.チーム名")
            .AppendLine(",成績.区分")
            .AppendLine(",成績.背番号")
            .AppendLine(",選手.選手名")
            ' 通算成績番号 is copied as stored in 選手成績, and no renumbering happens on this path.
            .AppendLine(",成績.通算成績番号")
            .AppendLine(",成績.左")
            .AppendLine(",成績.位置１")
            .AppendLine(",成績.位置２")
            .AppendLine(",成績.位置３")
            .AppendLine(",成績.位置END")
            .AppendLine(",成績.打席数")
            .AppendLine(",成績.打数")
            .AppendLine(",成績.安打")
            .AppendLine(",成績.得点")
            .AppendLine(",成績.打点")
            .AppendLine(",成績.犠牲打バント")
            .AppendLine(",成績.犠牲打フライ")
            .AppendLine(",成績.四球")
            .AppendLine(",成績.死球")
            .AppendLine(",成績.三振")
            .AppendLine(",成績.盗塁")
            .AppendLine(",成績.残塁")
            .AppendLine(",成績.打撃妨")
            .AppendLine(",成績.本塁打")
            .AppendLine(",成績.三塁打")
            .AppendLine(",成績.二塁打")
            .AppendLine(",成績.補殺")
            .AppendLine(",成績.刺殺")
            .AppendLine(",成績.失策")
            .AppendLine(" FROM ")
            ' Access requires the first join to be wrapped in parentheses before a second JOIN can
            ' follow. The player join matches on both team number and uniform number, so a uniform
            ' number is looked up only within its own team.
            .AppendLine(" ((選手成績 成績")
            .AppendLine(" LEFT JOIN チーム")
            .AppendLine(" ON ")
            .AppendLine(" 成績.チーム番号=チーム.チーム番号) ")
            .AppendLine(" LEFT JOIN 選手")
            .AppendLine(" ON ")
            .AppendLine(" 成績.チーム番号=選手.チーム番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 成績.背番号=選手.背番号) ")
            .AppendLine(" ORDER BY ")
            ' The rows are sorted by 記録番号, which is not part of the output, and then by team and
            ' game.
            .AppendLine("  成績.記録番号")
            .AppendLine(" ,成績.チーム番号")
            .AppendLine(" ,成績.試合番号")

        End With

        Return DoFill(sql.ToString())

    End Function

    ''' <summary>選手成績から通算成績への登録</summary>
    Friend Function InsertTsusanSeiseki(ByVal dt As DataTable) As Integer

        ' Builds an insert into 通算成績 that names every column, including 先攻後攻, which Insert and
        ' Insert_ex do not write. No FxParameterList is built, and DoInsert receives the statement
        ' together with dt.
        Dim sql As New System.Text.StringBuilder

        With sql

            .AppendLine("INSERT INTO 通算成績 ")
            .AppendLine(" ( ")
            .AppendLine(" 大会名 ")
            .AppendLine(",試合番号 ")
            .AppendLine(",試合日 ")
            .AppendLine(",先攻後攻 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",チーム名 ")
            .AppendLine(",区分 ")
            .AppendLine(",背番号 ")
            .AppendLine(",選手名 ")
            .AppendLine(",通算成績番号 ")
            .AppendLine(",左 ")
            .AppendLine(",位置１ ")
            .AppendLine(",位置２ ")
            .AppendLine(",位置３ ")
            .AppendLine(",位置END ")
            .AppendLine(",打席数 ")
            .AppendLine(",打数 ")
            .AppendLine(",安打 ")
            .AppendLine(",得点 ")
            .AppendLine(",打点 ")
            .AppendLine(",犠牲打バント ")
            .AppendLine(",犠牲打フライ ")
            .AppendLine(",四球 ")
            .AppendLine(",死球 ")
            .AppendLine(",三振 ")
            .AppendLine(",盗塁 ")
            .AppendLine(",残塁 ")
            .AppendLine(",打撃妨 ")
            .AppendLine(",本塁打 ")
            .AppendLine(",三塁打 ")
            .AppendLine(",二塁打 ")
            .AppendLine(",補殺 ")
            .AppendLine(",刺殺 ")
            .AppendLine(",失策 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            ' These placeholders use the @name form, while every other statement in this class
            ' uses :name. Each name equals its column name.
            .AppendLine(" @大会名")
            .AppendLine(",@試合番号")
            .AppendLine(",@試合日")
            .AppendLine(",@先攻後攻")
            .AppendLine(",@チーム番号 ")
            .AppendLine(",@チーム名 ")
            .AppendLine(",@区分 ")
            .AppendLine(",@背番号 ")
            .AppendLine(",@選手名 ")
            .AppendLine(",@通算成績番号 ")
            .AppendLine(",@左 ")
            .AppendLine(",@位置１ ")
            .AppendLine(",@位置２ ")
            .AppendLine(",@位置３ ")
            .AppendLine(",@位置END ")
            .AppendLine(",@打席数 ")
            .AppendLine(",@打数 ")
            .AppendLine(",@安打 ")
            .AppendLine(",@得点 ")
            .AppendLine(",@打点 ")
            .AppendLine(",@犠牲打バント ")
            .AppendLine(",@犠牲打フライ ")
            .AppendLine(",@四球 ")
            .AppendLine(",@死球 ")
            .AppendLine(",@三振 ")
            .AppendLine(",@盗塁 ")
            .AppendLine(",@残塁 ")
            .AppendLine(",@打撃妨 ")
            .AppendLine(",@本塁打 ")
            .AppendLine(",@三塁打 ")
            .AppendLine(",@二塁打 ")
            .AppendLine(",@補殺 ")
            .AppendLine(",@刺殺 ")
            .AppendLine(",@失策 ")
            .AppendLine(" ) ")

        End With

        Return DoInsert(sql.ToString(), dt)

    End Function


    ''' <summary>使用した守備位置を返す</summary>
    Friend Function get_position_TsusanSeiseki(ByVal TeamNo As Integer, ByVal backNo As String, Optional ByVal GameNo As Integer = 0) As DataTable

        ' Lists the distinct non-empty positions of one player, given by team number and uniform
        ' number, in 通算成績, across all games or, when GameNo is non-zero, in that game only. UNION
        ' ALL turns the four position columns into rows of a single 位置 column. Each row is tagged
        ' 1 to 4 in 順序, so that within a game 位置１ sorts before 位置２, 位置３ and 位置END.
        Dim params As New FxParameterList
        With params
            .Add("チーム番号", DbType.Int16, TeamNo)
            .Add("背番号", DbType.String, backNo)
            ' A GameNo of 0 means all games: neither the 試合番号 parameter nor its condition is
            ' added, so game 0 itself can never be selected.
            If GameNo <> 0 Then
                .Add("試合番号", DbType.Int16, GameNo)
            End If

        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine(" SELECT ")
            .AppendLine(" DISTINCT ")
            .AppendLine(" チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置 ")
            .AppendLine(" FROM ")
            .AppendLine(" ( ")
            .AppendLine(" SELECT ")
            .AppendLine(" DISTINCTROW ")
            .AppendLine(" チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置 ")
            .AppendLine(" FROM ")
            .AppendLine(" ( ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            ' Example: a row with 位置１ '6', 位置２ '', 位置３ NULL and 位置END '4' yields four union rows,
            ' and the filter below keeps only '6' and '4'.
            .AppendLine(",位置１ AS 位置 ")
            .AppendLine(",1 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 通算成績 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置２ AS 位置 ")
            .AppendLine(",2 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 通算成績 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置３ AS 位置 ")
            .AppendLine(",3 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 通算成績 ")
            .AppendLine(" UNION ALL ")
            .AppendLine(" SELECT ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",位置END AS 位置 ")
            .AppendLine(",4 AS 順序 ")
            .AppendLine(" FROM ")
            .AppendLine(" 通算成績 ")
            .AppendLine(" ) ")
            '位置が空白の件数ではなく位置のみで判断
            .AppendLine(" WHERE ")
            ' LEN('') is 0, and LEN(NULL) is NULL, which is not true either, so both empty and
            ' NULL positions are dropped.
            .AppendLine(" LEN(位置) <> 0 ")
            .AppendLine(" AND ")
            .AppendLine(" チーム番号 = :チーム番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 背番号 = :背番号 ")
            If GameNo <> 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = :試合番号 ")
            End If

            ' The inner query orders positions by game and 順序. The outer SELECT DISTINCT leaves
            ' out 試合番号 and 順序, so a position used in several games appears only once.
            .AppendLine(" ORDER BY ")
            .AppendLine(" 試合番号 ")
            .AppendLine(",チーム番号 ")
            .AppendLine(",背番号 ")
            .AppendLine(",順序 ")
            .AppendLine(" ) ")
        End With

        Return DoFill(sql.ToString(), params)

    End Function


    ''' <summary>最終試合(試合番号指定時はその試合)の打方または投方を返す</summary>
    Friend Function get_Uchikata_Nagekata_TsusanSeiseki(ByVal TeamNo As Integer _
                                                        , ByVal backNo As String _
                                                        , ByVal kbn As Integer _
                                                        , Optional ByVal GameNo As Integer = 0) As DataTable

        ' Returns the 左 column of a player's 通算成績 rows with the given 区分, either for game GameNo
        ' or, when GameNo is 0, for the highest game number the player has. With kbn 1 the result
        ' column is named 打方; with any other kbn it is named 投方. Either way the value read is 左.
        Dim params As New FxParameterList
        With params
            .Add("チーム番号", DbType.Int16, TeamNo)
            .Add("背番号", DbType.String, backNo)
            .Add("区分", DbType.Int16, kbn)
            If GameNo <> 0 Then
                .Add("試合番号", DbType.Int16, GameNo)
            End If

        End With

        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine(" SELECT ")
            ' Only the column alias changes with kbn, so callers must read the column by the alias
            ' that matches the kbn they passed.
            If kbn = 1 Then
                .AppendLine(" 左 AS 打方 ")
            Else
                .AppendLine(" 左 AS 投方 ")
            End If
            .AppendLine(" FROM ")
            .AppendLine(" 通算成績 ")
            .AppendLine(" WHERE ")
            .AppendLine(" チーム番号 = :チーム番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 背番号 = :背番号 ")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = :区分 ")
            If GameNo = 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = ")
                ' The subquery takes the highest game number over all of this player's rows, with
                ' no 区分 condition. Example: 区分 1 rows in games 3 and 5 and a 区分 2 row in game 6
                ' give 6, so a call with kbn 1 returns no rows.
                .AppendLine(" ( SELECT CINT(MAX(試合番号)) FROM 通算成績 WHERE チーム番号 = :チーム番号 AND 背番号 = :背番号)")
            End If
            ' A non-zero GameNo replaces the subquery with a direct match on that game number.
            If GameNo <> 0 Then
                .AppendLine(" AND ")
                .AppendLine(" 試合番号 = :試合番号 ")
            End If
        End With

        Return DoFill(sql.ToString(), params)

    End Function


    ''' <summary>NullをDBNnull に変換を行う。</summary>
    ''' <param name="itemValue">対象項目値</param>
    ''' <returns>nullをDBNull に変換した項目値</returns>
    Private Function NullHenkan(ByVal itemValue As String) As Object

        ' Turns Nothing or '' into DBNull.Value, so the value is stored or compared as NULL. Any
        ' other text, including text made only of spaces, is returned unchanged. Callers pass
        ' DataRow fields through ToString, and a DBNull field gives '', so a NULL read from a row
        ' goes back out as NULL.
        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        Else
            Return itemValue
        End If

    End Function

End Class
