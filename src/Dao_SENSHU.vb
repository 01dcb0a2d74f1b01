' Reads and writes rows of the 選手 table through the FxDao base class. Every method follows the
' same path. It builds SQL text line by line in a StringBuilder, collects named values in an
' FxParameterList, and hands both to the inherited DoFill, DoInsert or DoDelete. Each placeholder
' written as ":name" in the SQL must match a name added to the list. The SQL uses Access/Jet
' constructs such as DISTINCTROW, IIf, IsNull and DELETE *. NullHenkan is shared by the write
' methods and turns empty strings into database Null.
Imports NC.Fx.Data

Public Class Dao_SENSHU
	Inherits FxDao

	''' <summary>
	''' データベース定義名を指定するコンストラクタ
	''' </summary>
	''' <param name="connectionDefinitionName">定義名称</param>
	''' <remarks></remarks>
	Public Sub New(ByVal connectionDefinitionName As String)
		' All three constructors only forward to the matching FxDao constructor, so connection and
		' transaction handling comes entirely from the base class.
		MyBase.New(connectionDefinitionName)
	End Sub

	''' <summary>
	''' トランザクション制御オブジェクトを指定するコンストラクタ
	''' </summary>
	''' <param name="transaction">トランザクション制御オブジェクト</param>
	''' <remarks></remarks>
	Public Sub New(ByVal transaction As FxTransaction)
		MyBase.New(transaction)
	End Sub

	''' <summary>
	''' デフォルトコンストラクタ
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' すべて取得する
	''' </summary>
	''' <remarks></remarks>
	Friend Function FillAll() As DataTable
		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("SELECT DISTINCTROW")
			.AppendLine("    ＩＤ")
			.AppendLine(",   チーム番号")
			.AppendLine(",   選手名")
			.AppendLine(",   背番号")
			.AppendLine(",   仮名")
			' A 打方 value of exactly one space is reported as 'R'. Any other value passes through
			' unchanged, and so does Null, because a Null comparison is not true.
			.AppendLine(",   IIf(打方=' ', 'R', 打方) AS 打方")
			.AppendLine(",   通算成績番号")
			.AppendLine(",   FirstName")
			.AppendLine(",   LastName")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine(" ORDER BY ")
			.AppendLine(" チーム番号 ")
			' Prefixing '000' and keeping the last three characters left-pads the text back
			' number, so it sorts numerically. For example, '7' becomes '007' and '12' becomes
			' '012', so 7 comes before 12. A back number longer than three characters is cut to
			' its last three for sorting.
			.AppendLine(",RIGHT('000' + 背番号,3) ")
		End With

		Return DoFill(buf.ToString())
	End Function

	''' <summary>
	''' すべて取得する
	''' </summary>
	''' <remarks></remarks>
	Friend Function FillAll_Excel() As DataTable
		Dim buf As New Text.StringBuilder
		With buf
			' The query matches FillAll except that 背番号 comes before 選手名 in the column order.
			.AppendLine("SELECT DISTINCTROW")
			.AppendLine("    ＩＤ")
			.AppendLine(",   チーム番号")
			.AppendLine(",   背番号")
			.AppendLine(",   選手名")
			.AppendLine(",   仮名")
			.AppendLine(",   IIf(打方=' ', 'R', 打方) AS 打方")
			.AppendLine(",   通算成績番号")
			.AppendLine(",   FirstName")
			.AppendLine(",   LastName")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine(" ORDER BY ")
			.AppendLine(" チーム番号 ")
			.AppendLine(",RIGHT('000' + 背番号,3) ")
		End With

		Return DoFill(buf.ToString())
	End Function
	''' <summary>
	''' チーム番号を指定して検索
	''' </summary>
	''' <param name="teamNo">検索する値</param>
	''' <remarks></remarks>
	Friend Function FillByTeamNo(ByVal teamNo As Integer, Optional ByVal sortItem As String = "") As DataTable

		Dim param As New FxParameterList
		With param
			' The Integer argument is sent as a 16-bit parameter, so it must fit the Int16 range.
			.Add("teamNo", DbType.Int16, teamNo)
		End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("SELECT DISTINCTROW")
			.AppendLine("    ＩＤ")
			.AppendLine(",   チーム番号")
			.AppendLine(",   選手名")
			.AppendLine(",   背番号")
			.AppendLine(",   仮名")
			.AppendLine(",   IIf(打方=' ', 'R', 打方) AS 打方")
			.AppendLine(",   通算成績番号")
			.AppendLine(",   FirstName")
			.AppendLine(",   LastName")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine("WHERE")
			.AppendLine("    チーム番号 = :teamNo")
			' Only the emptiness of sortItem matters. Any non-empty value adds the same
			' back-number ordering, and an empty value leaves the row order to the database.
			If Not String.IsNullOrEmpty(sortItem) Then
				.AppendLine("ORDER BY")
				.AppendLine("     RIGHT('000' + 背番号,3)")
			End If
		End With

		Return DoFill(buf.ToString(), param)
	End Function

	''' <summary>
	''' チーム番号、背番号を指定して検索
	''' </summary>
	''' <param name="teamNo">検索する値(チーム番号)</param>
	''' <param name="backNo">検索する値(背番号)</param>
	''' <remarks></remarks>
	Friend Function FillByTeamNo_BackNo(ByVal teamNo As Integer, ByVal backNo As String, Optional ByVal sortItem As String = "") As DataTable

		Dim param As New FxParameterList
		With param
			.Add("teamNo", DbType.Int16, teamNo)
			.Add("backNo", DbType.String, backNo)
		End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("SELECT DISTINCTROW")
			.AppendLine("    ＩＤ")
			.AppendLine(",   チーム番号")
			.AppendLine(",   選手名")
			.AppendLine(",   背番号")
			.AppendLine(",   仮名")
			.AppendLine(",   IIf(打方=' ', 'R', 打方) AS 打方")
			.AppendLine(",   通算成績番号")
			.AppendLine(",   FirstName")
			.AppendLine(",   LastName")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine("WHERE")
			.AppendLine("    チーム番号 = :teamNo")
			' Both conditions must hold, so the result is the player or players holding this back
			' number within this one team.
			.AppendLine("AND 背番号     = :backNo")
			If Not String.IsNullOrEmpty(sortItem) Then
				.AppendLine("ORDER BY")
				.AppendLine("     RIGHT('000' + 背番号,3)")
			End If
		End With

		Return DoFill(buf.ToString(), param)
	End Function

	''' <summary>
	''' チーム名称、背番号を指定して検索
	''' </summary>
	''' <param name="teamNM">検索する値(チーム名称)</param>
	''' <param name="backNo">検索する値(背番号)</param>
	''' <remarks></remarks>
	Friend Function FillByTeamNM_BackNo(ByVal teamNM As String, ByVal backNo As String) As DataTable

		Dim param As New FxParameterList
		With param
			.Add("teamNM", DbType.String, teamNM)
			.Add("backNo", DbType.String, backNo)
		End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("SELECT DISTINCTROW")
			.AppendLine("   選手名 ")
			.AppendLine(" FROM ")
			.AppendLine(" 選手")
			.AppendLine(" INNER JOIN ")
			' The subquery finds the team numbers whose name equals teamNM. If several teams share
			' the name, matching players from each of them are returned.
			.AppendLine(" (SELECT チーム番号 FROM チーム WHERE チーム名 = :teamNM) チーム")
			.AppendLine(" ON ")
			.AppendLine(" 選手.チーム番号 = チーム.チーム番号 ")
			.AppendLine("WHERE")
			.AppendLine(" 選手.背番号     = :backNo")
		End With

		' Only the 選手名 column is returned.
		Return DoFill(buf.ToString(), param)
	End Function

	''' <summary>
	''' 通算成績番号を指定して検索
	''' </summary>
	''' <param name="totalRecordNo">検索する値</param>
	''' <remarks></remarks>
	Friend Function FillByTotalRecordNo(ByVal totalRecordNo As String) As DataTable

		Dim param As New FxParameterList
		With param
			' Here the parameter name is the column name itself, and it matches the ":通算成績番号"
			' placeholder below.
			.Add("通算成績番号", DbType.String, totalRecordNo)
		End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("SELECT")
			' SELECT * returns the raw columns, so 打方 is not passed through the IIf mapping used
			' by the other reads.
			.AppendLine("    *")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine("WHERE")
			.AppendLine("    通算成績番号 = :通算成績番号")
		End With

		Return DoFill(buf.ToString(), param)
	End Function

	''' <summary>
	''' 挿入
	''' </summary>
	''' <remarks></remarks>
	Friend Function Insert(ByVal teamNo As Integer, ByVal backNo As String, ByVal playerNm As String, ByVal playerKnm As String, ByVal seisekiTotalNo As String, ByVal uchikata As String _
												 , ByVal iFirstName As String, ByVal iLastName As String _
												 ) As Integer

		Dim param As New FxParameterList
		With param
			.Add("teamNo", DbType.Int16, teamNo)
			.Add("backNo", DbType.String, backNo)
			.Add("playerNm", DbType.String, playerNm)
			' Empty optional text is written as Null through NullHenkan. uchikata and the required
			' names are sent as given, so an empty uchikata is stored as an empty string.
			.Add("playerKnm", DbType.String, NullHenkan(playerKnm))
			.Add("uchikata", DbType.String, uchikata)
			' A string is passed for a 32-bit integer parameter. An empty string becomes Null
			' first, so a blank value stores Null rather than a conversion failure.
			.Add("seisekiTotalNo", DbType.Int32, NullHenkan(seisekiTotalNo))
			.Add("FirstName", DbType.String, NullHenkan(iFirstName))
			.Add("LastName", DbType.String, NullHenkan(iLastName))
		End With

		Dim buf As New Text.StringBuilder
		With buf
			' ＩＤ is not in the column list, so this statement never sets it.
			.AppendLine("INSERT INTO 選手(")
			.AppendLine("    チーム番号")
			.AppendLine(",   背番号")
			.AppendLine(",   選手名")
			.AppendLine(",   仮名")
			.AppendLine(",   打方")
			.AppendLine(",   通算成績番号")
			.AppendLine(",   FirstName")
			.AppendLine(",   LastName")
			.AppendLine(")VALUES(")
			.AppendLine("     :teamNo")
			.AppendLine(",    :backNo")
			.AppendLine(",    :playerNm")
			.AppendLine(",    :playerKnm")
			.AppendLine(",    :uchikata")
			.AppendLine(",    :seisekiTotalNo")
			.AppendLine(",   :FirstName")
			.AppendLine(",   :LastName")
			.AppendLine(")")
		End With

		' The Integer result of DoInsert is returned to the caller unchanged.
		Return DoInsert(buf.ToString(), param)
	End Function

	''' <summary>
	''' 更新
	''' </summary>
	''' <remarks></remarks>
	Friend Function Update(ByVal ID As Long _
							 , ByVal backNo As String _
							 , ByVal playerNm As String _
							 , ByVal playerKnm As String _
							 , ByVal seisekiTotalNo As String _
							 , ByVal uchikata As String _
							 , ByVal iFirstName As String _
							 , ByVal iLastName As String _
							 ) As Integer

		' This overload takes a Long first argument and identifies the row by ＩＤ. The team number
		' is not among the updated columns, so it stays the same.
		Dim param As New FxParameterList
		With param
			.Add("backNo", DbType.String, backNo)
			.Add("playerNm", DbType.String, playerNm)
			.Add("playerKnm", DbType.String, NullHenkan(playerKnm))
			.Add("uchikata", DbType.String, uchikata)
			.Add("seisekiTotalNo", DbType.Int32, NullHenkan(seisekiTotalNo))
			.Add("FirstName", DbType.String, NullHenkan(iFirstName))
			.Add("LastName", DbType.String, NullHenkan(iLastName))
			' The ID parameter is added last, matching its position in the WHERE clause after the
			' SET values.
			.Add("ID", DbType.Int64, ID)
		End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("UPDATE 選手 SET")
			.AppendLine("    背番号       = :backNo")
			.AppendLine(",   選手名       = :playerNm")
			.AppendLine(",   仮名         = :playerKnm")
			.AppendLine(",   打方         = :uchikata")
			.AppendLine(",   通算成績番号 = :seisekiTotalNo")
			.AppendLine(",   FirstName    = :FirstName")
			.AppendLine(",   LastName     = :LastName")
			.AppendLine("WHERE")
			.AppendLine("    ＩＤ         = :ID")
		End With

           ' The statement is run through DoInsert, and its Integer result is returned.
           Return DoInsert(buf.ToString(), param)
       End Function
       ''' <summary>
       ''' 更新
       ''' </summary>
       ''' <remarks></remarks>
       Friend Function Update(ByVal teamNo As Integer _
                                , ByVal backNo As String _
                                , ByVal playerNm As String _
                                , ByVal playerKnm As String _
                                , ByVal seisekiTotalNo As String _
                                , ByVal uchikata As String _
                                , ByVal iFirstName As String _
                                , ByVal iLastName As String _
                                ) As Integer

           Dim param As New FxParameterList
           With param
               .Add("playerNm", DbType.String, NullHenkan(playerNm))
               .Add("playerKnm", DbType.String, NullHenkan(playerKnm))
               .Add("uchikata", DbType.String, NullHenkan(uchikata))
               .Add("seisekiTotalNo", DbType.Int32, NullHenkan(seisekiTotalNo))
               .Add("FirstName", DbType.String, NullHenkan(iFirstName))
               .Add("LastName", DbType.String, NullHenkan(iLastName))
               .Add("teamNo", DbType.Int16, teamNo)
               ' backNo also goes through NullHenkan. An empty back number becomes Null, and "背番号
               ' = Null" is never true, so no row is updated in that case.
               .Add("backNo", DbType.String, NullHenkan(backNo))
           End With

           Dim buf As New Text.StringBuilder
           With buf
               .AppendLine("UPDATE 選手 SET")
               .AppendLine("    選手名       = :playerNm")
               .AppendLine(",   仮名         = :playerKnm")
               .AppendLine(",   打方         = :uchikata")
               .AppendLine(",   通算成績番号 = :seisekiTotalNo")
               .AppendLine(",   FirstName    = :FirstName")
               .AppendLine(",   LastName     = :LastName")
               .AppendLine("WHERE")
               .AppendLine("    チーム番号   = :teamNo")
               .AppendLine("AND 背番号       = :backNo")
           End With

           Return DoInsert(buf.ToString(), param)
       End Function

       ''' <summary>
       ''' 更新 （チーム番号）
       ''' </summary>
       ''' <remarks></remarks>
       Friend Function UpdateByTeamNo(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer) As Integer

           Dim param As New FxParameterList
           With param
               .Add("TeamNoNew", DbType.Int16, TeamNoNew)
               .Add("TeamNoOld", DbType.Int16, TeamNoOld)
           End With

           Dim buf As New Text.StringBuilder
           With buf
               .AppendLine("UPDATE 選手 SET")
               .AppendLine("    チーム番号 = :TeamNoNew")
               .AppendLine("WHERE")
               .AppendLine("    チーム番号 = :TeamNoOld")
           End With

           ' The UPDATE is executed through DoDelete, and its Integer result is returned.
           Return DoDelete(buf.ToString(), param)
       End Function

       ''' <summary>
       ''' 削除
       ''' </summary>
       ''' <remarks></remarks>
       Friend Function Delete(ByVal ID As Long) As Integer

           Dim param As New FxParameterList
           With param
               .Add("ID", DbType.Int64, ID)
           End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("DELETE")
			.AppendLine("    *")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine("WHERE")
			.AppendLine("    ID = :ID")
		End With

           ' The delete removes the single row with the given ID.
           Return DoDelete(buf.ToString(), param)
       End Function
	''' <summary>
	''' 削除
	''' </summary>
	''' <remarks></remarks>
	Friend Function Delete_ALL() As Integer
		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("DELETE")
			.AppendLine("    *")
			.AppendLine("FROM")
			.AppendLine("    選手")
		End With

		' There is no WHERE clause and no parameter list, so every row of 選手 is removed.
		Return DoDelete(buf.ToString())
	End Function
	''' <summary>
	''' Removes all players belonging to one team number.
	''' </summary>
	Friend Function DeleteByTeamNo(ByVal TeamNo As Integer) As Integer

           Dim param As New FxParameterList
           With param
               .Add("TeamNo", DbType.Int16, TeamNo)
           End With

		Dim buf As New Text.StringBuilder
		With buf
			.AppendLine("DELETE")
			.AppendLine("    *")
			.AppendLine("FROM")
			.AppendLine("    選手")
			.AppendLine("WHERE")
			.AppendLine("    チーム番号 = :TeamNo")
		End With

           Return DoDelete(buf.ToString(), param)
       End Function

	''' <summary>
	''' Maps Nothing or an empty string to DBNull.Value and returns any other string as it is. A
	''' whitespace-only value is therefore still stored as text.
	''' </summary>
	Private Function NullHenkan(ByVal itemValue As String) As Object
		If String.IsNullOrEmpty(itemValue) = True Then
			Return DBNull.Value
		End If

		Return itemValue
	End Function

	''' <summary>
	''' Lists players with their team data, optionally limited to the team numbers in teamCode and
	''' ordered by mode. An empty teamCode adds no WHERE clause and returns every player. teamCode
	''' is only read here.
	''' </summary>
	Friend Function GetSenshuListData(ByRef teamCode As ArrayList, ByVal mode As String) As DataTable
		Dim sql As New System.Text.StringBuilder
		Dim where As New System.Text.StringBuilder
		Dim param As New FxParameterList
		Dim builder As String
		builder = String.Empty

		' One parameter is created per list entry, named teamCode0, teamCode1 and so on. The
		' builder variable holds the separator: it is empty before the first entry and ","
		' afterwards. For example, {3, 5} produces "IN(", ":teamCode0", ",:teamCode1" and ")".
		If teamCode.Count > 0 Then
			where.AppendLine("WHERE")
			where.AppendLine("    チーム.チーム番号 IN(")
			For i As Integer = 0 To teamCode.Count - 1
				param.Add("teamCode" & i.ToString(), DbType.Int16, teamCode.Item(i))
				where.AppendLine(builder & ":teamCode" & i.ToString())
				builder = ","
			Next
			where.AppendLine(")")
		End If

		With sql
			.AppendLine("SELECT DISTINCTROW")
			.AppendLine("    チーム.チーム番号")
			.AppendLine(",   チーム.チーム名")
			.AppendLine(",   チーム.都道府県")
			.AppendLine(",   選手.背番号")
			.AppendLine(",   選手.選手名")
			.AppendLine(",   選手.仮名")
			' Yields 0 when 通算成績番号 is Null or blank after trimming, and otherwise the value
			' converted with CLng. For example, '  ' gives 0 and '123' gives 123.
			.AppendLine(",   CLng(IIf(IsNull(Trim([選手].[通算成績番号]))=Yes,CLng(0),CLng(IIf(Len(Trim([選手].[通算成績番号]))=0,CLng(0),([選手].[通算成績番号]))))) AS 通算成績番号")
			.AppendLine(",   選手.打方")
			.AppendLine(",   選手.FirstName")
			.AppendLine(",   選手.LastName")
			.AppendLine("FROM")
			.AppendLine("    選手")
			' The LEFT JOIN keeps players with no matching team, whose team columns then come back
			' Null. Once a team filter is applied, those rows drop out because a Null チーム.チーム番号 is
			' not in the list.
			.AppendLine("LEFT JOIN")
			.AppendLine("    チーム")
			.AppendLine("ON")
			.AppendLine("    選手.チーム番号 = チーム.チーム番号")
			If where.Length > 0 Then
				.AppendLine(where.ToString())
			End If
			.AppendLine("GROUP BY")
			.AppendLine("    チーム.チーム番号")
			.AppendLine(",   チーム.チーム名")
			.AppendLine(",   チーム.都道府県")
			.AppendLine(",   選手.背番号")
			.AppendLine(",   選手.選手名")
			.AppendLine(",   選手.仮名")
			.AppendLine(",   選手.通算成績番号")
			.AppendLine(",   選手.打方")
			.AppendLine(",   選手.FirstName")
			.AppendLine(",   選手.LastName")
			' Grouping also by 選手.ＩＤ, which is not selected, keeps one row per player even when
			' two players share all the shown values.
			.AppendLine(",   選手.ＩＤ")
			.AppendLine("ORDER BY")
			' "0" sorts by padded ID and "2" by kana. "3" sorts by the raw 通算成績番号 padded to ten
			' characters. "1" and any other value sort by padded back number. Every mode sorts by
			' team number first.
			Select Case mode
				Case "0"
					.AppendLine("    チーム.チーム番号")
					.AppendLine(",   RIGHT('000' + 選手.ＩＤ,3)")
				Case "1"
					.AppendLine("    チーム.チーム番号")
					.AppendLine(",   RIGHT('000' + 選手.背番号,3)")
				Case "2"
					.AppendLine("    チーム.チーム番号")
					.AppendLine(",   選手.仮名")
				Case "3"
					.AppendLine("    チーム.チーム番号")
					.AppendLine(",   RIGHT('0000000000' + 選手.通算成績番号,10)")
				Case Else
					.AppendLine("    チーム.チーム番号")
					.AppendLine(",   RIGHT('000' + 選手.背番号,3)")
			End Select
		End With

		Return DoFill(sql.ToString(), param)
	End Function

	''' <summary>
	''' Returns players whose team number and back number pair occurs more than once in 選手, ordered
	''' by team and back number.
	''' </summary>
	Friend Function get_duplication_player() As DataTable
		Dim sql As New System.Text.StringBuilder
		With sql
			.AppendLine("SELECT  DISTINCT")
			.AppendLine(" 選手.チーム番号 ")
			.AppendLine(",チーム.チーム名")
			.AppendLine(",選手.背番号 ")
			.AppendLine(",選手.選手名 ")
			.AppendLine("FROM 選手 ")
			.AppendLine(" LEFT JOIN ")
			.AppendLine(" チーム ")
			.AppendLine(" ON ")
			.AppendLine(" 選手.チーム番号 = チーム.チーム番号")
			' For each outer row, the correlated subquery lists the team numbers of groups that
			' have more than one row and the same back number as that row. The row is kept when
			' its own team is in that list. For example, two rows for team 2 with back number '10'
			' are both returned.
			.AppendLine("WHERE (((選手.チーム番号) In (SELECT [チーム番号] FROM [選手] As Tmp GROUP BY [チーム番号],[背番号] HAVING Count(*)>1  And [背番号] = [選手].[背番号]))) ")
			.AppendLine("ORDER BY 選手.チーム番号, 選手.背番号 ")
		End With

		Return DoFill(sql.ToString())
	End Function

	''' <summary>
	''' Lists 選手成績 rows whose team and back number pair has no row in 選手, together with the team
	''' name.
	''' </summary>
	Friend Function get_blank_playerName() As DataTable
		Dim sql As New System.Text.StringBuilder
		With sql
			.AppendLine(" SELECT ")
			.AppendLine("  選手成績.試合番号 ")
			.AppendLine(" ,選手成績.区分 ")
			.AppendLine(" ,選手成績.チーム番号 ")
			.AppendLine(" ,チーム.チーム名 ")
			.AppendLine(" ,選手成績.背番号 ")
			' Jet requires the parentheses around the first join when a second join follows.
			.AppendLine("   FROM (選手成績  ")
			.AppendLine("   LEFT JOIN 選手 ON (選手成績.チーム番号 = 選手.チーム番号) AND (選手成績.背番号 = 選手.背番号)) ")
			.AppendLine("   LEFT JOIN チーム ON (選手成績.チーム番号 = チーム.チーム番号) ")
			' After the LEFT JOIN, a Null 選手.背番号 means no matching player was found. Requiring a
			' non-Null back number in 選手成績 leaves out rows that have no back number at all.
			.AppendLine("  WHERE (((選手.背番号) Is Null)  ")
			.AppendLine("    AND ((選手成績.背番号) Is Not Null)) ")
		End With

		Return DoFill(sql.ToString())
	End Function
End Class
