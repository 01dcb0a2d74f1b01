Imports NC.Fx.Utilities
''' <summary>
''' Builds the team-wide and single-game batting/fielding and pitching Excel exports. Each
''' PrintReport method queries its rows, stops on empty data, asks for a save path, and fills extra
''' columns row by row through the Get* lookups. It then sorts so that each team's rows sit together
''' and hands the table to BorderOutExcel with its report key. Every database call opens its own DAO
''' in a Using block, so no DAO outlives a single lookup. The only instance state is the message
''' provider and the disposal flag.
''' </summary>
Public Class SBR015EXCELService
    Implements IDisposable
    ''' <summary>
    ''' Looked up by message key and shown with Show(). Every failure that these export methods
    ''' report themselves uses the same key E0042. From the message alone, the user cannot tell
    ''' whether the data, the tournament name or a game record was missing.
    ''' </summary>
    Private _MessageProvider As New Message.MessageProvider

    ''' <summary>
    ''' チームリスト取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTeam() As DataTable
        ' The Return inside the Using block still disposes the DAO as the method exits. Every
        ' lookup wrapper in this class follows this pattern, so each call opens and releases its
        ' own DAO.
        Using daoTeam As New Dao_TEAM
            Return daoTeam.FillAll()
        End Using
    End Function

    ''' <summary>
    ''' 中止フラグを取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetGameInfoList() As DataTable
        ' Returns every game row joined with team data through FillAllJoinTeam_Teamcd. Unlike
        ' GetGameDay, it takes no game number and does no filtering of its own.
        Using daoGame As New Dao_SHIAI_JYOHO
            Return daoGame.FillAllJoinTeam_Teamcd
        End Using
    End Function

#Region "エクセル出力"

    ''' <summary>
    ''' Batting and fielding export over all of a team's games. Returns False on empty data, a
    ''' missing tournament name or a cancelled dialog, and True once BorderOutExcel has run.
    ''' </summary>
    Friend Function PrintReport_01(ByVal TeamNo As ArrayList) As Boolean

        Dim cryReport As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsList As New dsListWork
        cryReport = New SBR015_01Report

        Dim dtDageki As New DataTable
        ' The rows are stat rows followed by roster-only rows appended in GetDagekiSyubi_Team, so
        ' a registered player with no recorded stats still gets a line on the sheet. The sort
        ' later in this method reorders them, so the append order does not show in the output.
        dtDageki = GetDagekiSyubi_Team(TeamNo)
        ' Empty data ends the export with E0042 before any dialog is shown.
        If dtDageki.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            Return False
        End If

        'エクセルシートへの出力した時に「Range Class Save Method Failed」というpopupが出る為、大会名を表示するか、表示しないか。(出力なし) 
        Dim Taikaimei As String = ""
        ' GetTaikaimei reads 大会名 from the first tournament row and returns an empty string when
        ' the table is empty. The check below turns that into the E0042 exit before any save
        ' dialog appears.
        Taikaimei = GetTaikaimei()
        If String.IsNullOrEmpty(Taikaimei.ToString) Then
            _MessageProvider("E0042").Show()
            Return False
        Else

        End If


        ' Excel出力設定
        Dim ExcelFileName As String
        ' The default name is the report title plus a 14-digit timestamp from year to second, so
        ' exports made in different seconds get different default names.
        ExcelFileName = "【打撃・守備（チーム全試合）_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & "】"


        ' SaveFileDialog takes the name ByRef and, on OK, replaces it with the full path the user
        ' chose, so from here on ExcelFileName is the save path. On cancel, Exit Function returns
        ' False without showing a message.
        If SaveFileDialog(ExcelFileName) = False Then
            Exit Function
        End If

        'レポートの従う通り大会名を表示する
        Dim dtTaikaimei As DataTable = GetTaikaimeiData()
        Dim dtGetPosition As DataTable
        ' The query must already supply 大会名, 氏名, 登録試合数, 試合数計, 位置, 打方 and 試合番号. Only 大会年度 and
        ' 通算成績番号 are added here.
        If dtDageki.Columns("大会年度") Is Nothing Then
            dtDageki.Columns.Add("大会年度")
        End If

        If dtDageki.Columns("通算成績番号") Is Nothing Then
            dtDageki.Columns.Add("通算成績番号")
        End If
        Dim dtSenshu As DataTable = Nothing
        Dim dtPOSITION As DataTable
        Dim dtUchikata As DataTable
        ' Each row triggers five lookups: player, team game count, personal game count, positions
        ' and batting side. Each opens and disposes its own DAO, so the query count grows with the
        ' row count. チーム番号 and 区分 go through Integer.Parse, which throws FormatException on empty
        ' or non-numeric text. Nothing in this method catches it, so such a row aborts the export
        ' after the file name was chosen.
        For i As Integer = 0 To dtDageki.Rows.Count - 1

            dtDageki.Rows(i).Item("大会名") = Taikaimei

            ' Rows(0) exists here because GetTaikaimei has just returned a non-empty name from the
            ' same table.
            dtDageki.Rows(i).Item("大会年度") = dtTaikaimei.Rows(0).Item("大会年度").ToString
            '氏名、通算成績番号を取得
            dtSenshu = GetSensyu(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString)
            ' When no player row is found, 氏名 keeps the value the stats query gave it and 通算成績番号
            ' stays as it was. That is DBNull when the column was just added, and DBNull.ToString
            ' returns an empty string, so the cell prints blank.
            If dtSenshu IsNot Nothing AndAlso Not dtSenshu.Rows.Count = 0 Then
                dtDageki.Rows(i).Item("氏名") = dtSenshu.Rows(0).Item("選手名").ToString
                dtDageki.Rows(i).Item("通算成績番号") = dtSenshu.Rows(0).Item("通算成績番号").ToString
            End If
            '試合数、試合数、登録試合数を取得
            Dim dtGameCount_ByTeam As DataTable = GetGame_CountByTeam(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString))
            ' 登録試合数 is the team's total game count and is the same for every row of a team.
            ' BorderOutExcel reads it only from the first row of each block, for the title text
            ' 登録試合数：n.
            If dtGameCount_ByTeam IsNot Nothing AndAlso Not dtGameCount_ByTeam.Rows.Count = 0 Then
                dtDageki.Rows(i).Item("登録試合数") = dtGameCount_ByTeam.Rows(0).Item("試合数計").ToString
            End If
            Dim dtGameCount_ByTeam_AND_Personal As DataTable = GetGame_CountByTeam_AND_Personal(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString, Integer.Parse(dtDageki.Rows(i).Item("区分").ToString))
            If dtGameCount_ByTeam_AND_Personal IsNot Nothing AndAlso Not dtGameCount_ByTeam_AND_Personal.Rows.Count = 0 Then
                ' The per-player game count, looked up with the row's own 区分, replaces 試合数計, which
                ' appears in the 試合数 column of the sheet.
                dtDageki.Rows(i).Item("試合数計") = Integer.Parse(dtGameCount_ByTeam_AND_Personal.Rows(0).Item("試合数").ToString)
            End If

            '位置を取得
            dtDageki.Rows(i).Item("位置") = String.Empty
            ' Every position row found for this player is concatenated into one string. When the
            ' lookup finds nothing, the column keeps the empty string assigned just above rather
            ' than DBNull.
            dtGetPosition = getPosition(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString)
            If dtGetPosition IsNot Nothing AndAlso Not dtGetPosition.Rows.Count = 0 Then
                For index As Integer = 0 To dtGetPosition.Rows.Count - 1
                    ' Several positions are joined with spaces, and Trim then drops the leading
                    ' space. For example, rows "A" and "B" give " A B", which becomes "A B".
                    dtDageki.Rows(i).Item("位置") = dtDageki.Rows(i).Item("位置").ToString & " " & dtGetPosition.Rows(index).Item("位置").ToString
                Next
                dtDageki.Rows(i).Item("位置") = Trim(dtDageki.Rows(i).Item("位置").ToString)
            End If

            '打方を取得
            dtUchikata = GetUchikata(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString)

            ' Only the first returned 打方 row is used. When the lookup returns no rows, the value
            ' that came from the stats query is kept.
            If dtUchikata IsNot Nothing AndAlso dtUchikata.Rows.Count > 0 Then
                dtDageki.Rows(i).Item("打方") = dtUchikata.Rows(0).Item("打方").ToString
            End If

            ' BorderOutExcel starts a new title and header block whenever チーム番号-試合番号 differs from
            ' the previous row. Giving every row the same 試合番号 keeps all of a team's players in
            ' one block in this all-games report. Column B, which holds this value, is hidden for
            ' this report.
            dtDageki.Rows(i).Item("試合番号") = "999"

        Next

        'レポートの従う通り　チーム番号を足して並ぶ
        Dim dvTemp As DataView = dtDageki.DefaultView
        ' BorderOutExcel compares each row's key only with the row before it, so each team's rows
        ' must be contiguous. Unsorted input would repeat the header block every time the team
        ' changed.
        dvTemp.Sort = "チーム番号 ASC,成績コード"
        ' Setting Sort changes only the view. ToTable copies the rows in the view's order into a
        ' new table, which is what BorderOutExcel walks row by row.
        dtDageki = dvTemp.ToTable()

        ' BorderOutExcel catches its own exceptions and shows them in a message box, so a failed
        ' save or Excel start still lets this method reach Return True.
        BorderOutExcel("PrintReport_01", dtDageki, ExcelFileName)

        Return True


    End Function

    ''' <summary>
    ''' Pitching export over all of a team's games. Returns False on empty data or a cancelled
    ''' dialog.
    ''' </summary>
    Friend Overloads Function PrintReport_02(ByRef teamNo As ArrayList) As Boolean

        Dim cryReport As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsList As New dsListWork
        cryReport = New SBR015_02Report


        Dim dtTousyu As New DataTable
        ' Unlike the batting export, no roster rows are appended to this table, so only the
        ' pitchers the query returns appear on the sheet.
        dtTousyu = GetTousyu_Kiroku_Team(teamNo)
        '投球推算、回－投球
        For index As Integer = 0 To dtTousyu.Rows.Count - 1
            ' Outs beyond a full inning are carried into the innings column, so the sheet shows
            ' whole innings plus thirds. Example: 回数 5 and ｎ 7 become 回数 7 (5 + 7 \ 3) and ｎ 1 (7
            ' Mod 3), shown as 7 and 1／3. A value of exactly "0" is skipped; any other value, and
            ' 回数 itself, must be integer text or CInt throws.
            If Not dtTousyu.Rows(index).Item("ｎ　投球").ToString = "0" Then
                Dim lyu As Integer = 0
                Dim no As Integer = 0
                no = CInt(dtTousyu.Rows(index).Item("ｎ　投球").ToString) \ 3
                lyu = CInt(dtTousyu.Rows(index).Item("ｎ　投球").ToString) Mod 3
                dtTousyu.Rows(index).Item("回数　投球") = CStr(CInt(dtTousyu.Rows(index).Item("回数　投球").ToString) + no)
                ' For non-negative counts, ｎ now holds the remainder 0, 1 or 2 as an Integer, and
                ' 回数 holds the carried total as text.
                dtTousyu.Rows(index).Item("ｎ　投球") = lyu

            End If
        Next

        ' This check comes after the innings loop, which does nothing on an empty table.
        If dtTousyu.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            Return False
        End If


        Dim ExcelFileName As String
        ExcelFileName = "【投手（チーム全試合）_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & "】"

        If SaveFileDialog(ExcelFileName) = False Then
            Exit Function
        End If
        'レポートの従う通りメンバーの背番号と大会名を表示する
        Dim dtTI As DataTable = GetTaikaimeiData()
        Dim dtGetPosition As DataTable
        ' Each column is added only when the query did not already return it. 登録試合数, 試合数 and 投方
        ' are not added, so the query must supply them, or the row assignments below throw
        ' ArgumentException when they are reached.
        If dtTousyu.Columns("大会名") Is Nothing Then
            dtTousyu.Columns.Add("大会名")
        End If
        If dtTousyu.Columns("大会年度") Is Nothing Then
            dtTousyu.Columns.Add("大会年度")
        End If
        If dtTousyu.Columns("通算成績番号") Is Nothing Then
            dtTousyu.Columns.Add("通算成績番号")
        End If
        Dim dtGameCount_ByTeam As DataTable
        Dim dtGameCount_ByTeam_AND_Personal As DataTable
        Dim dtNAGEkata As DataTable
        Dim dtSenshu As DataTable = Nothing
        ' Each pitcher row triggers four lookups: team game count, personal game count, throwing
        ' side and player. チーム番号 must be integer text for Integer.Parse, and no exception is
        ' caught in this method.
        For i As Integer = 0 To dtTousyu.Rows.Count - 1
            ' Rows(0) needs at least one tournament row. This report does not check GetTaikaimei
            ' first.
            dtTousyu.Rows(i).Item("大会名") = dtTI.Rows(0).Item("大会名").ToString
            dtTousyu.Rows(i).Item("大会年度") = dtTI.Rows(0).Item("大会年度").ToString


            '試合数、試合数を取得
            dtGameCount_ByTeam = GetGame_CountByTeam(Integer.Parse(dtTousyu.Rows(i).Item("チーム番号").ToString))
            If dtGameCount_ByTeam IsNot Nothing AndAlso Not dtGameCount_ByTeam.Rows.Count = 0 Then
                dtTousyu.Rows(i).Item("登録試合数") = dtGameCount_ByTeam.Rows(0).Item("試合数計").ToString
            End If
            ' The personal game count is always looked up with 区分 2 here, while the batting report
            ' passes each row's 区分.
            dtGameCount_ByTeam_AND_Personal = GetGame_CountByTeam_AND_Personal(Integer.Parse(dtTousyu.Rows(i).Item("チーム番号").ToString), dtTousyu.Rows(i).Item("背番号").ToString, 2)
            If dtGameCount_ByTeam_AND_Personal IsNot Nothing AndAlso Not dtGameCount_ByTeam_AND_Personal.Rows.Count = 0 Then
                ' The personal count replaces 試合数 only when the lookup returns a row. Otherwise
                ' the query's own value is what column AB shows.
                dtTousyu.Rows(i).Item("試合数") = Integer.Parse(dtGameCount_ByTeam_AND_Personal.Rows(0).Item("試合数").ToString)
            End If

            '投方を取得
            dtNAGEkata = GetNagekata(Integer.Parse(dtTousyu.Rows(i).Item("チーム番号").ToString), dtTousyu.Rows(i).Item("背番号").ToString)

            If dtNAGEkata IsNot Nothing AndAlso dtNAGEkata.Rows.Count > 0 Then
                ' Only the first 投方 row is used, matching how 打方 is taken in the batting export.
                dtTousyu.Rows(i).Item("投方") = dtNAGEkata.Rows(0).Item("投方").ToString
            End If
            '通算成績番号を取得
            dtSenshu = GetSensyu(Integer.Parse(dtTousyu.Rows(i).Item("チーム番号").ToString), dtTousyu.Rows(i).Item("背番号").ToString)
            If dtSenshu IsNot Nothing AndAlso Not dtSenshu.Rows.Count = 0 Then
                dtTousyu.Rows(i).Item("通算成績番号") = dtSenshu.Rows(0).Item("通算成績番号").ToString
            End If

        Next

        'レポートの従う通り　チーム番号を足して並ぶ
        Dim dvTousyu As DataView = dtTousyu.DefaultView
        ' Sorting by team first keeps each team's pitchers in one block, ordered by SORT背番号.
        dvTousyu.Sort = "チーム番号 ASC,SORT背番号 ASC"
        dtTousyu = dvTousyu.ToTable()
        ' The key PrintReport_02 selects the pitching layout with column B hidden and a 登録試合数
        ' title. 試合番号 is passed through as the query returned it, so the block key チーム番号-試合番号
        ' groups rows by whatever game numbers that column holds for each team.
        BorderOutExcel("PrintReport_02", dtTousyu, ExcelFileName)
        Return True

    End Function

    ''' <summary>
    ''' Batting and fielding export for one game, with one block per team. Returns False on empty
    ''' data, a missing tournament name or game record, or a cancelled dialog.
    ''' </summary>
    Friend Function PrintReport_04(ByVal TeamNo As ArrayList, ByVal gameNo As Integer, ByVal gameDay As String, ByVal teamNo_GameNo As ArrayList) As Boolean

        Dim cryReport As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsList As New dsListWork
        cryReport = New SBR015_04Report

        Dim dtDageki As New DataTable
        ' This single-game query gets no roster merge, unlike the team-wide batting query, so only
        ' players who have rows for the selected games appear.
        dtDageki = GetDagekiSyubi_Game(TeamNo, gameNo, teamNo_GameNo)
        If dtDageki.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            Return False
        End If

        'エクセルシートへの出力した時に「Range Class Save Method Failed」というpopupが出る為、大会名を表示するか、表示しないか。(出力なし) 
        Dim Taikaimei As String = ""
        Taikaimei = GetTaikaimei()
        If String.IsNullOrEmpty(Taikaimei.ToString) Then
            _MessageProvider("E0042").Show()
            Return False
        Else

        End If

        ' Excel出力設定
        Dim ExcelFileName As String
        ExcelFileName = "【打撃・守備（１試合）_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & "】"


        If SaveFileDialog(ExcelFileName) = False Then
            Exit Function
        End If
        'レポートの従う通り大会名と日付を表示する
        Dim dtTaikaimei As DataTable = GetTaikaimeiData()
        Dim dtGetGameDay As DataTable = Nothing
        Dim dtGetPosition As DataTable
        ' Besides the three columns added here, the query must supply 大会名, 試合番号, 試合日, 成績コード, 氏名,
        ' 位置 and 打方.
        If dtDageki.Columns("大会年度") Is Nothing Then
            dtDageki.Columns.Add("大会年度")
        End If
        If dtDageki.Columns("登録試合数") Is Nothing Then
            dtDageki.Columns.Add("登録試合数")
        End If
        If dtDageki.Columns("通算成績番号") Is Nothing Then
            dtDageki.Columns.Add("通算成績番号")
        End If
        Dim dtGameCount_ByTeam As DataTable
        Dim dtSenshu As DataTable = Nothing
        Dim dtPOSITION As DataTable
        Dim dtUchikata As DataTable
        ' Each row does five lookups: game record, team game count, player, positions for the game
        ' and batting side for the game. チーム番号 and 試合番号 must be integer text for Integer.Parse,
        ' and a FormatException is not caught in this method.
        For i As Integer = 0 To dtDageki.Rows.Count - 1

            dtDageki.Rows(i).Item("大会名") = Taikaimei
            dtDageki.Rows(i).Item("大会年度") = dtTaikaimei.Rows(0).Item("大会年度").ToString
            '試合日を設定
            dtGetGameDay = GetGameDay(Integer.Parse(dtDageki.Rows(i).Item("試合番号").ToString))
            ' A row whose game has no record stops the whole export with E0042 after the file name
            ' was already chosen, and no workbook is written. gameDay is ByVal, so overwriting it
            ' never reaches the caller.
            If dtGetGameDay.Rows.Count = 0 Then
                _MessageProvider("E0042").Show()
                Return False
            End If
            gameDay = dtGetGameDay.Rows(0).Item("試合日").ToString
            dtDageki.Rows(i).Item("試合日") = gameDay.ToString

            dtGameCount_ByTeam = GetGame_CountByTeam(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString))
            '登録試合数を設定
            If dtGameCount_ByTeam IsNot Nothing AndAlso Not dtGameCount_ByTeam.Rows.Count = 0 Then
                dtDageki.Rows(i).Item("登録試合数") = dtGameCount_ByTeam.Rows(0).Item("試合数計").ToString
            End If


            '氏名、通算成績番号を取得
            dtSenshu = GetSensyu(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString)
            If dtSenshu IsNot Nothing AndAlso Not dtSenshu.Rows.Count = 0 Then
                dtDageki.Rows(i).Item("氏名") = dtSenshu.Rows(0).Item("選手名").ToString
                dtDageki.Rows(i).Item("通算成績番号") = dtSenshu.Rows(0).Item("通算成績番号").ToString
            End If
            '成績コードを修正する
            If dtDageki.Rows(i).Item("チーム番号").ToString = dtGetGameDay.Rows(0).Item("先攻チーム番号").ToString Then
                dtDageki.Rows(i).Item("成績コード") = "0"
            Else
                dtDageki.Rows(i).Item("成績コード") = "1"
            End If

            '位置を取得
            dtDageki.Rows(i).Item("位置") = String.Empty
            ' Positions are looked up for this row's own game and joined with single spaces, the
            ' same way as in the team-wide export.
            dtGetPosition = getPosition_And_GameNo(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString, Integer.Parse(dtDageki.Rows(i).Item("試合番号").ToString))
            If dtGetPosition IsNot Nothing AndAlso Not dtGetPosition.Rows.Count = 0 Then
                For index As Integer = 0 To dtGetPosition.Rows.Count - 1
                    dtDageki.Rows(i).Item("位置") = dtDageki.Rows(i).Item("位置").ToString & " " & dtGetPosition.Rows(index).Item("位置").ToString
                Next
                dtDageki.Rows(i).Item("位置") = Trim(dtDageki.Rows(i).Item("位置").ToString)

            End If
            ' 打方 is looked up for this row's game. As in the team export, only the first returned
            ' row is used.
            dtUchikata = GetUchikata_And_GameNo(Integer.Parse(dtDageki.Rows(i).Item("チーム番号").ToString), dtDageki.Rows(i).Item("背番号").ToString, Integer.Parse(dtDageki.Rows(i).Item("試合番号").ToString))

            If dtUchikata IsNot Nothing AndAlso dtUchikata.Rows.Count > 0 Then
                dtDageki.Rows(i).Item("打方") = dtUchikata.Rows(0).Item("打方").ToString
            End If
        Next

        'レポートの従う通り　打順を足して並ぶ
        Dim dvDagekiSort As DataView = dtDageki.DefaultView
        ' Sorting by game, then 成績コード, then SORT_ORDER gives one block per team per game, each in
        ' batting order.
        dvDagekiSort.Sort = "試合番号,成績コード ASC,SORT_ORDER ASC"
        ' ToTable copies the sorted view into a new table, so the block order BorderOutExcel sees
        ' is game, then first-batting team, then SORT_ORDER.
        dtDageki = dvDagekiSort.ToTable
        ' The key PrintReport_04 selects the layout with 位置 at H. Column B stays visible here and
        ' shows each block's game number.
        BorderOutExcel("PrintReport_04", dtDageki, ExcelFileName)
        Return True

    End Function

    ''' <summary>
    ''' Pitching export for one game, with one block per team. Returns False on empty data, a
    ''' missing game record or a cancelled dialog.
    ''' </summary>
    Friend Overloads Function PrintReport_05(ByRef teamNo As ArrayList, ByVal gameNo As Integer, ByVal gameDay As String, ByVal teamNo_GameNo As ArrayList) As Boolean

        Dim cryReport As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsList As New dsListWork
        cryReport = New SBR015_05Report


        Dim dtTousyu As New DataTable
        ' The result must already contain 試合番号, 試合日, 投方 and SORT_ORDER, because those columns are
        ' read, assigned or sorted on below without being added.
        dtTousyu = GetTousyu_Kiroku_Game(teamNo, gameNo, teamNo_GameNo)

        If dtTousyu.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            Return False
        End If


        ' Excel出力設定
        Dim ExcelFileName As String
        ExcelFileName = "【投手（１試合）_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & "】"


        If SaveFileDialog(ExcelFileName) = False Then
            Exit Function
        End If
        'レポートの従う通り大会名と日付を表示する
        Dim dtTI As DataTable = GetTaikaimeiData()
        Dim dtGetGameDay As DataTable = Nothing
        If dtTousyu.Columns("大会名") Is Nothing Then
            dtTousyu.Columns.Add("大会名")
        End If
        If dtTousyu.Columns("大会年度") Is Nothing Then
            dtTousyu.Columns.Add("大会年度")
        End If
        If dtTousyu.Columns("通算成績番号") Is Nothing Then
            dtTousyu.Columns.Add("通算成績番号")
        End If
        ' Unlike the columns above, this one is added without a check. The table from
        ' GetTousyu_Kiroku_Game must not already contain 成績コード, or Add throws.
        dtTousyu.Columns.Add("成績コード")
        Dim dtNAGEkata_And_GameNo As DataTable
        Dim dtSenshu As DataTable = Nothing
        ' Each row does three lookups: game record, throwing side for the game, and player. No
        ' game counts are looked up, unlike the team-wide pitching export, so 試合数 in column AB
        ' comes straight from the query.
        For i As Integer = 0 To dtTousyu.Rows.Count - 1
            ' Rows(0) needs at least one tournament row. This report does not check GetTaikaimei
            ' first.
            dtTousyu.Rows(i).Item("大会名") = dtTI.Rows(0).Item("大会名").ToString
            dtTousyu.Rows(i).Item("大会年度") = dtTI.Rows(0).Item("大会年度").ToString
            ' The game record is fetched again for every row, even when consecutive rows share a
            ' game. The record supplies both 試合日 and 先攻チーム番号.
            dtGetGameDay = GetGameDay(Integer.Parse(dtTousyu.Rows(i).Item("試合番号").ToString))
            If dtGetGameDay.Rows.Count = 0 Then
                _MessageProvider("E0042").Show()
                Return False
            End If
            gameDay = dtGetGameDay.Rows(0).Item("試合日").ToString
            dtTousyu.Rows(i).Item("試合日") = gameDay.ToString
            '成績コードを設定する
            If dtTousyu.Rows(i).Item("チーム番号").ToString = dtGetGameDay.Rows(0).Item("先攻チーム番号").ToString Then
                dtTousyu.Rows(i).Item("成績コード") = "0"
            Else
                dtTousyu.Rows(i).Item("成績コード") = "1"
            End If
            '投方を取得
            dtNAGEkata_And_GameNo = GetNagekata_And_GameNo(Integer.Parse(dtTousyu.Rows(i).Item("チーム番号").ToString), dtTousyu.Rows(i).Item("背番号").ToString, Integer.Parse(dtTousyu.Rows(i).Item("試合番号").ToString))

            If dtNAGEkata_And_GameNo IsNot Nothing AndAlso dtNAGEkata_And_GameNo.Rows.Count > 0 Then
                dtTousyu.Rows(i).Item("投方") = dtNAGEkata_And_GameNo.Rows(0).Item("投方").ToString
            End If
            '通算成績番号を取得
            dtSenshu = GetSensyu(Integer.Parse(dtTousyu.Rows(i).Item("チーム番号").ToString), dtTousyu.Rows(i).Item("背番号").ToString)
            If dtSenshu IsNot Nothing AndAlso Not dtSenshu.Rows.Count = 0 Then
                dtTousyu.Rows(i).Item("通算成績番号") = dtSenshu.Rows(0).Item("通算成績番号").ToString
            End If
        Next

        'レポートの従う通り　打順を足して並ぶ
        Dim dvTousyu As DataView = dtTousyu.DefaultView
        ' Sorting by game, then 成績コード, then SORT_ORDER gives one block per team per game.
        dvTousyu.Sort = "試合番号,成績コード ASC,SORT_ORDER ASC"
        dtTousyu = dvTousyu.ToTable

        ' PrintReport_05 keeps column B visible and titles each block with the 試合日 of that block's
        ' first row.
        BorderOutExcel("PrintReport_05", dtTousyu, ExcelFileName)
        Return True

    End Function
#End Region

#Region "選手の取得"

    ''' <summary>
    ''' Thin pass-through to Dao_report with the given integer. The shape of the returned table is
    ''' decided entirely by the DAO method.
    ''' </summary>
    Friend Function Getdageki_syubi_KOJIN(ByVal kiteidaseki As Integer) As DataTable
        Using daoReport As New Dao_report
            Return daoReport.Getdageki_syubi_kojin(kiteidaseki)
        End Using
    End Function

    ''' <summary>
    ''' The argument is declared ByRef, but this method only forwards it to GetKirokuNo5_2 and does
    ''' not change it.
    ''' </summary>
    Friend Function Gettousyu_KOJIN(ByRef kiteiTokyuInning As Integer) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            Return daoSENSHU_SEISEKI.GetKirokuNo5_2(kiteiTokyuInning)
        End Using
    End Function

#End Region

#Region "Export Excel"
    ''' <summary>
    ''' Returns an empty string when the tournament table has no rows; the callers treat that as an
    ''' error.
    ''' </summary>
    Private Function GetTaikaimei() As String
        Dim dt As DataTable
        dt = GetTaikaimeiData()
        If dt.Rows.Count = 0 Then
            Return String.Empty
        Else
            ' Only the first tournament row is used, and any further rows are ignored. The other
            ' readers of this table also take Rows(0).
            Return dt.Rows(0).Item("大会名").ToString
        End If
    End Function

    ''' <summary>
    ''' Runs FillAll on every call. Each batting export reaches it twice: once through GetTaikaimei
    ''' and once directly.
    ''' </summary>
    Friend Function GetTaikaimeiData() As DataTable
        Using daoTaikai As New Dao_TAIKAIMEI
            Return daoTaikai.FillAll()
        End Using
    End Function

    ''' <summary>
    ''' Returns the game row joined with team data. PrintReport_04 and PrintReport_05 read 試合日 and
    ''' 先攻チーム番号 from its first row and treat an empty result as an error.
    ''' </summary>
    Friend Function GetGameDay(ByVal gameNo As Integer) As DataTable
        Using daoGame As New Dao_SHIAI_JYOHO
            Return daoGame.FillByGameNoJoinTeam(gameNo)
        End Using
    End Function

    Friend Function GetDagekiSyubi_Team(ByVal teamNo As ArrayList) As DataTable
        Dim dtSenshu As DataTable
        Using daoReport As New Dao_report
            ' The first DAO is disposed before the second is opened, so the stats query and the
            ' roster query never hold a DAO at the same time.
            dtSenshu = daoReport.GetDageki_Syubi_Team(teamNo)
        End Using
        ' Appends roster players who have no stat rows, so every registered player is listed. The
        ' inner loop runs over dtSenshu as it grows, so a player who appears twice in the roster
        ' is added only once.
        Dim CHECK As Boolean = False
        Using daoReport As New Dao_report
            Dim dtTeamSenshu As DataTable
            dtTeamSenshu = daoReport.Get_Team_SENSHU(teamNo)
            ' If the roster query returns Nothing, the stats table is returned unchanged.
            If dtTeamSenshu IsNot Nothing Then
                For index As Integer = 0 To dtTeamSenshu.Rows.Count - 1
                    ' Example: the roster holds team 3 with 背番号 10 and 12, and the stats hold only
                    ' team 3 with 背番号 10. Roster row 10 finds its match, so CHECK turns False and
                    ' nothing is imported. Roster row 12 finds none, so CHECK stays True and the
                    ' row is imported, giving stats rows for 10 and 12.
                    CHECK = True
                    For idx As Integer = 0 To dtSenshu.Rows.Count - 1
                        ' Both 背番号 and チーム番号 must match, compared as text. Matching on the back
                        ' number alone would pair up players from different teams.
                        If dtTeamSenshu.Rows(index).Item("背番号").ToString = dtSenshu.Rows(idx).Item("背番号").ToString AndAlso dtTeamSenshu.Rows(index).Item("チーム番号").ToString = dtSenshu.Rows(idx).Item("チーム番号").ToString Then
                            CHECK = False
                            Exit For
                        End If
                    Next
                    If CHECK Then
                        dtSenshu.ImportRow(dtTeamSenshu.Rows(index))
                    End If
                Next
            End If
            Return dtSenshu
        End Using
    End Function
    ''' <summary>
    ''' GetTousyu_Kiroku_Team
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTousyu_Kiroku_Team(ByRef teamNo As ArrayList) As DataTable
        Using daoReport As New Dao_report
            Return daoReport.GetTousyu_Kiroku_Team(teamNo)
        End Using
    End Function

    ''' <summary>
    ''' Callers read 試合数計 from the first row as the team's registered game count. teamNo is ByRef
    ''' but is only forwarded.
    ''' </summary>
    Friend Function GetGame_CountByTeam(ByRef teamNo As Integer) As DataTable
        Using daoReport As New Dao_report
            Return daoReport.GetGameCountByTeam(teamNo)
        End Using
    End Function

    ''' <summary>
    ''' Callers read only 試合数 from the first row and pass it to Integer.Parse, so the result must
    ''' carry integer text there.
    ''' </summary>
    Friend Function GetGame_CountByTeam_AND_Personal(ByRef teamNo As Integer, ByVal backNO As String, ByVal kbn As Integer) As DataTable
        Using daoReport As New Dao_report
            Return daoReport.GetGameCountByTeam_AND_Personal(teamNo, backNO, kbn)
        End Using
    End Function


    ''' <summary>
    ''' Forwards the selected teams, game number and team/game pairs unchanged, so any filtering on
    ''' them happens inside Dao_report.
    ''' </summary>
    Friend Function GetDagekiSyubi_Game(ByVal teamNo As ArrayList, ByVal gameNo As Integer, ByVal teamNo_GameNo As ArrayList) As DataTable
        Using daoReport As New Dao_report
            Return daoReport.GetDageki_Syubi_Game(teamNo, gameNo, teamNo_GameNo)
        End Using
    End Function

    ''' <summary>
    ''' Same pass-through as the batting version, for pitching rows. teamNo is ByRef but is only
    ''' forwarded.
    ''' </summary>
    Friend Function GetTousyu_Kiroku_Game(ByRef teamNo As ArrayList, ByVal gameNo As Integer, ByVal teamNo_GameNo As ArrayList) As DataTable
        Using daoReport As New Dao_report
            Return daoReport.GetTousyu_Kiroku_Game(teamNo, gameNo, teamNo_GameNo)
        End Using
    End Function

    ''' <summary>
    ''' The third argument is always an empty string from here. Callers take 選手名 and 通算成績番号 from the
    ''' first returned row only.
    ''' </summary>
    Friend Function GetSensyu(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using daoSenshu As New Dao_SENSHU
            Return daoSenshu.FillByTeamNo_BackNo(teamNo, backNo, "")
        End Using

    End Function

    ''' <summary>
    ''' Returns the rows for one team number from FillByTeamNo, with no further processing.
    ''' </summary>
    Friend Function GetTeamOrder(ByVal teamNo As Integer) As DataTable
        Using daoTeam As New Dao_TEAM
            Return daoTeam.FillByTeamNo(teamNo)
        End Using

    End Function


    ''' <summary>
    ''' May return several rows, one per recorded position. Callers concatenate the 位置 values of all
    ''' rows rather than taking the first.
    ''' </summary>
    Friend Function getPosition_And_GameNo(ByVal teamNo As Integer, ByVal backNo As String, ByVal gameNo As Integer) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            Return daoSENSHU_SEISEKI.get_position(teamNo, backNo, gameNo)
        End Using

    End Function

    ''' <summary>
    ''' Used by the team-wide batting export, where positions over all of a player's games are
    ''' wanted.
    ''' </summary>
    Friend Function getPosition(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            ' 0 stands in for the game number, where getPosition_And_GameNo passes the actual
            ' game.
            Return daoSENSHU_SEISEKI.get_position(teamNo, backNo, 0)
        End Using

    End Function

    ''' <summary>
    ''' Private and called only from PrintReport_04. The caller reads 打方 from the first returned
    ''' row.
    ''' </summary>
    Private Function GetUchikata_And_GameNo(ByVal teamNo As Integer, ByVal backNo As String, ByVal GameNo As Integer) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            ' The third argument is 1 for 打方 lookups and 2 for 投方 lookups; the fourth is the game
            ' number.
            Return daoSENSHU_SEISEKI.get_Uchikata_Nagekata(teamNo, backNo, 1, GameNo)
        End Using
    End Function

    ''' <summary>
    ''' Private and called only from PrintReport_05. The caller reads 投方 from the first returned
    ''' row.
    ''' </summary>
    Private Function GetNagekata_And_GameNo(ByVal teamNo As Integer, ByVal backNo As String, ByVal GameNo As Integer) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            Return daoSENSHU_SEISEKI.get_Uchikata_Nagekata(teamNo, backNo, 2, GameNo)
        End Using
    End Function


    ''' <summary>
    ''' Private and called only from PrintReport_01.
    ''' </summary>
    Private Function GetUchikata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            ' The all-games lookups pass 0 where the per-game ones pass the game number.
            Return daoSENSHU_SEISEKI.get_Uchikata_Nagekata(teamNo, backNo, 1, 0)
        End Using
    End Function

    ''' <summary>
    ''' Private and called only from PrintReport_02.
    ''' </summary>
    Private Function GetNagekata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using daoSENSHU_SEISEKI As New Dao_SENSHU_SEISEKI
            Return daoSENSHU_SEISEKI.get_Uchikata_Nagekata(teamNo, backNo, 2, 0)
        End Using
    End Function

    ''' <summary>
    ''' The class holds nothing to release; this only records that Dispose ran, so calling it again
    ''' does no harm.
    ''' </summary>
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Builds one worksheet in the layout chosen by iType. Any other key leaves the sheet empty,
    ''' but it is still saved and opened. Every column the layout reads must exist in iDT; a missing
    ''' one throws inside the Try and is reported as a message.
    ''' </summary>
    Private Sub BorderOutExcel(ByVal iType As String, ByVal iDT As DataTable, ByVal iFileName As String)
        Dim border As SpreadsheetGear.IBorder
        ' Holds the block key チーム番号-試合番号 of the block being written, such as 3-999 for team 3 in
        ' the team-wide batting export. A row with a different key starts a new title and header
        ' block.
        Dim vOLD_KEY As String = String.Empty
        Dim rows As SpreadsheetGear.IRange
        Dim A_COLOR As SpreadsheetGear.IInterior
        ' Incremented before each data row is written, so it always equals the player's position
        ' within the current block.
        Dim colIncrement As Integer
        Dim row_model As Integer   '行モデル
        ' Set to :AE, :AF or :AC depending on the layout. "A" & row & column_end & row then builds
        ' a one-row range across the whole table, such as A5:AE5.
        Dim column_end As String = ""
        Dim max_row As Integer
        Dim workbookSet As SpreadsheetGear.IWorkbookSet
        Dim workbook As SpreadsheetGear.IWorkbook
        ' The workbook set uses the current culture, the same one ToString uses to produce the
        ' numeric text written into cells.
        workbookSet = SpreadsheetGear.Factory.GetWorkbookSet(Globalization.CultureInfo.CurrentCulture)
        ' Only Worksheets(0) of this new workbook is written to, named and saved.
        workbook = workbookSet.Workbooks.Add
        Dim worksheet As SpreadsheetGear.IWorksheet
        worksheet = workbook.Worksheets(0)
        ' rows is the range of every cell on the sheet, so setting rows.Font changes the font of
        ' the entire sheet. rows("H5")-style indexing picks single cells out of it.
        rows = worksheet.Cells
        vOLD_KEY = String.Empty
        row_model = 0

        'レポートの従う通りに表を設定する
        Dim col_A As Double = 4.8
        Dim col_B As Double = 7.8
        Dim col_C As Double = 10.8
        Dim col_D As Double = 13.8
        Dim col_E As Double = 16.8
        Dim col_F As Double = 19.8
        Dim col_G As Double = 22.8
        Dim col_H As Double = 25.8
        Dim col_I As Double = 28.8
        Dim col_O As Double = 31.8
        ' Any exception from the layout, the save or starting Excel lands in the Catch below. If
        ' it happens before SaveAs, nothing is written to iFileName.
        Try
            Select Case iType
                Case "PrintReport_01"
                    worksheet.Cells("A:A").ColumnWidth = col_A
                    worksheet.Cells("B:H").ColumnWidth = col_B
                    worksheet.Cells("I:I").ColumnWidth = col_I
                    worksheet.Cells("J:AD").ColumnWidth = col_B
                    worksheet.Cells("AE:AE").ColumnWidth = col_C
                    If iType = "PrintReport_01" Then
                        ' A width of 0 hides column B, which holds only the fixed 999 in this
                        ' report.
                        worksheet.Cells("B:B").ColumnWidth = 0
                    End If
                    column_end = ":" & "AE"
                    max_row = 32

                    ' An empty table skips this loop entirely. The sheet is then blank apart from
                    ' column widths, yet it is still saved and opened.
                    For ROW As Integer = 0 To iDT.Rows.Count - 1
                        ' row_model is the 1-based sheet row. Each block uses four rows before its
                        ' data: title, subtitle and two header rows. Example: the first block puts
                        ' its title in row 1, headers in rows 3 and 4, and its first player in row
                        ' 5. The next block follows straight after the last data row, with no gap.
                        row_model += 1
                        ' A block starts on the first row and whenever the team-game key changes.
                        ' Once set, vOLD_KEY always contains "-", so the empty test matches only
                        ' the first row.
                        If vOLD_KEY = String.Empty OrElse vOLD_KEY <> CStr((iDT.Rows(ROW).Item("チーム番号").ToString & "-" & iDT.Rows(ROW).Item("試合番号").ToString)) Then
                            ' The sheet-wide font is reset for each new block. The range settings
                            ' that follow add bold and centring only to the two title rows, A to
                            ' Z.
                            rows.Font.Name = "ＭＳ ゴシック"
                            rows.Font.Size = 15
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).Font.Name = "ＭＳ ゴシック"
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).Font.Bold = True
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).HorizontalAlignment = SpreadsheetGear.HAlign.Center
                            ' Writing through Formula enters the text as if typed into the cell.
                            ' Numeric text becomes a number and other text stays text, so the
                            ' title string lands as text.
                            workbook.Worksheets(0).Cells("A" & row_model).Formula = "大会名：" & iDT.Rows(ROW).Item("大会名").ToString
                            row_model += 1
                            If iType = "PrintReport_01" Then
                                workbook.Worksheets(0).Cells("A" & row_model).Formula = "守備・打撃の記録（チーム全試合）"
                                workbook.Worksheets(0).Cells("G" & row_model).Formula = "登録試合数：" & iDT.Rows(ROW).Item("登録試合数").ToString
                            Else
                                workbook.Worksheets(0).Cells("A" & row_model).Formula = "守備・打撃の記録（１試合）"
                                workbook.Worksheets(0).Cells("G" & row_model).Formula = "試合日：" & iDT.Rows(ROW).Item("試合日").ToString
                            End If
                            workbook.Worksheets(0).Cells("I" & row_model).Formula = iDT.Rows(ROW).Item("チーム名").ToString
                            row_model += 1

                            rows.Font.Size = 9
                            rows.Cells("A" & row_model & column_end & (row_model + 1)).Font.Name = "ＭＳ ゴシック"
                            ' CenterAcrossSelection centres each label horizontally without
                            ' merging cells. A label followed by empty cells within the range is
                            ' centred across them.
                            rows.Cells("A" & row_model & column_end & (row_model + 1)).HorizontalAlignment = SpreadsheetGear.HAlign.CenterAcrossSelection

                            ' max_row is passed as the last column for vertical borders and is one
                            ' more than the last used column. AE is column 31 and max_row is 32,
                            ' so the left edge of AF draws the table's right edge.
                            BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model + 1, 1, max_row)
                            ' Only the first header row is filled yellow here. The second header
                            ' row gets its own yellow fill after the next row increment.
                            A_COLOR = rows.Cells("A" & row_model & column_end & row_model).Interior
                            A_COLOR.Color = System.Drawing.Color.Yellow
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            ' The merged 犠牲打 label sits above the バント and フライ columns on the next
                            ' header row.
                            workbook.Worksheets(0).Cells("P" & row_model & ":Q" & row_model).Merge()
                            workbook.Worksheets(0).Cells("P" & row_model).Formula = "犠牲打"
                            border = rows.Cells("P" & row_model & ":Q" & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            row_model += 1

                            ' This call spans the second header row and the following row, which
                            ' is the block's first data row. That data row is lined again in the
                            ' per-row step below.
                            BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model + 1, 1, max_row)
                            A_COLOR = rows.Cells("A" & row_model & column_end & row_model).Interior
                            A_COLOR.Color = System.Drawing.Color.Yellow
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin

                            ' The header labels sit one per column on the second header row, in
                            ' the same column order the data-row writes use below. Changing one
                            ' side means changing the other to match.
                            workbook.Worksheets(0).Cells("A" & row_model).Formula = "No."
                            workbook.Worksheets(0).Cells("B" & row_model).Formula = "試合番号"
                            workbook.Worksheets(0).Cells("C" & row_model).Formula = "チーム番号"
                            workbook.Worksheets(0).Cells("D" & row_model).Formula = "大会年度"
                            workbook.Worksheets(0).Cells("E" & row_model).Formula = "補殺"
                            workbook.Worksheets(0).Cells("F" & row_model).Formula = "刺殺"
                            workbook.Worksheets(0).Cells("G" & row_model).Formula = "失策"
                            workbook.Worksheets(0).Cells("H" & row_model).Formula = "守備率"
                            workbook.Worksheets(0).Cells("I" & row_model).Formula = "氏名"
                            workbook.Worksheets(0).Cells("J" & row_model).Formula = "背番号"
                            workbook.Worksheets(0).Cells("K" & row_model).Formula = "打席"
                            workbook.Worksheets(0).Cells("L" & row_model).Formula = "打数"
                            workbook.Worksheets(0).Cells("M" & row_model).Formula = "安打"
                            workbook.Worksheets(0).Cells("N" & row_model).Formula = "得点"
                            workbook.Worksheets(0).Cells("O" & row_model).Formula = "打点"
                            workbook.Worksheets(0).Cells("P" & row_model).Formula = "バント"
                            workbook.Worksheets(0).Cells("Q" & row_model).Formula = "フライ"
                            workbook.Worksheets(0).Cells("R" & row_model).Formula = "四球"
                            workbook.Worksheets(0).Cells("S" & row_model).Formula = "死球"
                            workbook.Worksheets(0).Cells("T" & row_model).Formula = "三振"
                            workbook.Worksheets(0).Cells("U" & row_model).Formula = "盗塁"
                            workbook.Worksheets(0).Cells("V" & row_model).Formula = "残塁"
                            workbook.Worksheets(0).Cells("W" & row_model).Formula = "打撃妨害"
                            workbook.Worksheets(0).Cells("X" & row_model).Formula = "出塁"
                            workbook.Worksheets(0).Cells("Y" & row_model).Formula = "打撃率"
                            workbook.Worksheets(0).Cells("Z" & row_model).Formula = "本塁打"
                            workbook.Worksheets(0).Cells("AA" & row_model).Formula = "三塁打"
                            workbook.Worksheets(0).Cells("AB" & row_model).Formula = "二塁打"
                            workbook.Worksheets(0).Cells("AC" & row_model).Formula = "出塁率"
                            workbook.Worksheets(0).Cells("AD" & row_model).Formula = "試合数"
                            workbook.Worksheets(0).Cells("AE" & row_model).Formula = "通算成績番号"
                            row_model += 1

                            ' The first data row gets both a top and a bottom border here, which
                            ' separates it from the yellow header.
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin

                            vOLD_KEY = CStr(iDT.Rows(ROW).Item("チーム番号").ToString & "-" & iDT.Rows(ROW).Item("試合番号").ToString)
                            ' The No. column restarts at 1 in each block.
                            colIncrement = 0

                        End If
                        ' Every data row gets a bottom border and its own vertical lines, so the
                        ' grid grows with the row count.
                        border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                        border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                        border.Weight = SpreadsheetGear.BorderWeight.Thin
                        BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model, 1, max_row)

                        colIncrement = colIncrement + 1
                        workbook.Worksheets(0).Cells("A" & row_model).Formula = colIncrement.ToString
                        workbook.Worksheets(0).Cells("B" & row_model).Formula = iDT.Rows(ROW).Item("試合番号").ToString
                        workbook.Worksheets(0).Cells("C" & row_model).Formula = iDT.Rows(ROW).Item("チーム番号").ToString
                        workbook.Worksheets(0).Cells("D" & row_model).Formula = iDT.Rows(ROW).Item("大会年度").ToString
                        workbook.Worksheets(0).Cells("E" & row_model).Formula = iDT.Rows(ROW).Item("捕殺計").ToString
                        workbook.Worksheets(0).Cells("F" & row_model).Formula = iDT.Rows(ROW).Item("刺殺計").ToString
                        workbook.Worksheets(0).Cells("G" & row_model).Formula = iDT.Rows(ROW).Item("失策計").ToString
                        ' The number format is set before the value, so a ratio such as 0.5
                        ' displays with three decimals as 0.500.
                        rows("H" & row_model).NumberFormat = "0.000"
                        workbook.Worksheets(0).Cells("H" & row_model).Formula = iDT.Rows(ROW).Item("守備率").ToString
                        workbook.Worksheets(0).Cells("I" & row_model).Formula = iDT.Rows(ROW).Item("氏名").ToString
                        workbook.Worksheets(0).Cells("J" & row_model).Formula = iDT.Rows(ROW).Item("背番号").ToString
                        workbook.Worksheets(0).Cells("K" & row_model).Formula = iDT.Rows(ROW).Item("打席数計").ToString
                        workbook.Worksheets(0).Cells("L" & row_model).Formula = iDT.Rows(ROW).Item("打数計").ToString
                        workbook.Worksheets(0).Cells("M" & row_model).Formula = iDT.Rows(ROW).Item("安打計").ToString
                        workbook.Worksheets(0).Cells("N" & row_model).Formula = iDT.Rows(ROW).Item("得点計").ToString
                        workbook.Worksheets(0).Cells("O" & row_model).Formula = iDT.Rows(ROW).Item("打点計").ToString
                        workbook.Worksheets(0).Cells("P" & row_model).Formula = iDT.Rows(ROW).Item("犠牲打バント計").ToString
                        workbook.Worksheets(0).Cells("Q" & row_model).Formula = iDT.Rows(ROW).Item("犠牲打フライ計").ToString
                        workbook.Worksheets(0).Cells("R" & row_model).Formula = iDT.Rows(ROW).Item("四球計").ToString
                        workbook.Worksheets(0).Cells("S" & row_model).Formula = iDT.Rows(ROW).Item("死球計").ToString
                        workbook.Worksheets(0).Cells("T" & row_model).Formula = iDT.Rows(ROW).Item("三振計").ToString
                        workbook.Worksheets(0).Cells("U" & row_model).Formula = iDT.Rows(ROW).Item("盗塁計").ToString
                        workbook.Worksheets(0).Cells("V" & row_model).Formula = iDT.Rows(ROW).Item("残塁計").ToString
                        workbook.Worksheets(0).Cells("W" & row_model).Formula = iDT.Rows(ROW).Item("打撃妨害計").ToString
                        workbook.Worksheets(0).Cells("X" & row_model).Formula = iDT.Rows(ROW).Item("出塁計").ToString
                        rows("Y" & row_model).NumberFormat = "0.000"
                        workbook.Worksheets(0).Cells("Y" & row_model).Formula = iDT.Rows(ROW).Item("打撃率").ToString
                        workbook.Worksheets(0).Cells("Z" & row_model).Formula = iDT.Rows(ROW).Item("本塁打計").ToString
                        workbook.Worksheets(0).Cells("AA" & row_model).Formula = iDT.Rows(ROW).Item("三塁打計").ToString
                        workbook.Worksheets(0).Cells("AB" & row_model).Formula = iDT.Rows(ROW).Item("二塁打計").ToString
                        rows("AC" & row_model).NumberFormat = "0.000"
                        workbook.Worksheets(0).Cells("AC" & row_model).Formula = iDT.Rows(ROW).Item("出塁率").ToString
                        workbook.Worksheets(0).Cells("AD" & row_model).Formula = iDT.Rows(ROW).Item("試合数計").ToString
                        workbook.Worksheets(0).Cells("AE" & row_model).Formula = iDT.Rows(ROW).Item("通算成績番号").ToString
                    Next
                ' Same layout as the team report, but with 位置 inserted at H, which shifts every
                ' later column one to the right: the table now ends at AF instead of AE.
                Case "PrintReport_04"
                    '打撃・守備（１試合）
                    worksheet.Cells("A:A").ColumnWidth = col_A
                    ' The name column moves to J in this layout, so J gets the wider width and AF,
                    ' the last column, gets col_C.
                    worksheet.Cells("B:I").ColumnWidth = col_B
                    worksheet.Cells("J:J").ColumnWidth = col_I
                    worksheet.Cells("K:AE").ColumnWidth = col_B
                    worksheet.Cells("AF:AF").ColumnWidth = col_C
                    If iType = "PrintReport_01" Then
                        worksheet.Cells("B:B").ColumnWidth = 0
                    End If
                    column_end = ":" & "AF"
                    max_row = 33
                    For ROW As Integer = 0 To iDT.Rows.Count - 1
                        row_model += 1
                        ' Block detection works as in the team layout. For one game the two teams'
                        ' rows differ in チーム番号, so each team gets its own title and header.
                        If vOLD_KEY = String.Empty OrElse vOLD_KEY <> CStr((iDT.Rows(ROW).Item("チーム番号").ToString & "-" & iDT.Rows(ROW).Item("試合番号").ToString)) Then
                            rows.Font.Name = "ＭＳ ゴシック"

                            rows.Font.Size = 15
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).Font.Name = "ＭＳ ゴシック"
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).Font.Bold = True
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).HorizontalAlignment = SpreadsheetGear.HAlign.Center
                            workbook.Worksheets(0).Cells("A" & row_model).Formula = "大会名：" & iDT.Rows(ROW).Item("大会名").ToString
                            row_model += 1
                            If iType = "PrintReport_01" Then
                                workbook.Worksheets(0).Cells("A" & row_model).Formula = "守備・打撃の記録（チーム全試合）"
                                workbook.Worksheets(0).Cells("G" & row_model).Formula = "登録試合数：" & iDT.Rows(ROW).Item("登録試合数").ToString
                            Else
                                workbook.Worksheets(0).Cells("A" & row_model).Formula = "守備・打撃の記録（１試合）"
                                ' The single-game subtitle shows 試合日 from the block's first row,
                                ' which PrintReport_04 filled from the game record.
                                workbook.Worksheets(0).Cells("G" & row_model).Formula = "試合日：" & iDT.Rows(ROW).Item("試合日").ToString
                            End If
                            workbook.Worksheets(0).Cells("I" & row_model).Formula = iDT.Rows(ROW).Item("チーム名").ToString
                            row_model += 1

                            rows.Font.Size = 9
                            rows.Cells("A" & row_model & column_end & (row_model + 1)).Font.Name = "ＭＳ ゴシック"
                            rows.Cells("A" & row_model & column_end & (row_model + 1)).HorizontalAlignment = SpreadsheetGear.HAlign.CenterAcrossSelection

                            ' The last used column is AF (32) and max_row is 33, so AG's left edge
                            ' closes the table on the right.
                            BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model + 1, 1, max_row)
                            A_COLOR = rows.Cells("A" & row_model & column_end & row_model).Interior
                            A_COLOR.Color = System.Drawing.Color.Yellow

                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            ' 犠牲打 spans Q:R here, not P:Q, because the 位置 column shifts バント and
                            ' フライ one column right.
                            workbook.Worksheets(0).Cells("Q" & row_model & ":R" & row_model).Merge()
                            workbook.Worksheets(0).Cells("Q" & row_model).Formula = "犠牲打"
                            border = rows.Cells("Q" & row_model & ":R" & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            row_model += 1

                            BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model + 1, 1, max_row)
                            A_COLOR = rows.Cells("A" & row_model & column_end & row_model).Interior
                            A_COLOR.Color = System.Drawing.Color.Yellow
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin

                            workbook.Worksheets(0).Cells("A" & row_model).Formula = "No."
                            workbook.Worksheets(0).Cells("B" & row_model).Formula = "試合番号"
                            workbook.Worksheets(0).Cells("C" & row_model).Formula = "チーム番号"
                            workbook.Worksheets(0).Cells("D" & row_model).Formula = "大会年度"
                            workbook.Worksheets(0).Cells("E" & row_model).Formula = "補殺"
                            workbook.Worksheets(0).Cells("F" & row_model).Formula = "刺殺"
                            workbook.Worksheets(0).Cells("G" & row_model).Formula = "失策"
                            workbook.Worksheets(0).Cells("H" & row_model).Formula = "位置"
                            workbook.Worksheets(0).Cells("I" & row_model).Formula = "守備率"
                            workbook.Worksheets(0).Cells("J" & row_model).Formula = "氏名"
                            workbook.Worksheets(0).Cells("K" & row_model).Formula = "背番号"
                            workbook.Worksheets(0).Cells("L" & row_model).Formula = "打席"
                            workbook.Worksheets(0).Cells("M" & row_model).Formula = "打数"
                            workbook.Worksheets(0).Cells("N" & row_model).Formula = "安打"
                            workbook.Worksheets(0).Cells("O" & row_model).Formula = "得点"
                            workbook.Worksheets(0).Cells("P" & row_model).Formula = "打点"
                            workbook.Worksheets(0).Cells("Q" & row_model).Formula = "バント"
                            workbook.Worksheets(0).Cells("R" & row_model).Formula = "フライ"
                            workbook.Worksheets(0).Cells("S" & row_model).Formula = "四球"
                            workbook.Worksheets(0).Cells("T" & row_model).Formula = "死球"
                            workbook.Worksheets(0).Cells("U" & row_model).Formula = "三振"
                            workbook.Worksheets(0).Cells("V" & row_model).Formula = "盗塁"
                            workbook.Worksheets(0).Cells("W" & row_model).Formula = "残塁"
                            workbook.Worksheets(0).Cells("X" & row_model).Formula = "打撃妨害"
                            workbook.Worksheets(0).Cells("Y" & row_model).Formula = "出塁"
                            workbook.Worksheets(0).Cells("Z" & row_model).Formula = "打撃率"
                            workbook.Worksheets(0).Cells("AA" & row_model).Formula = "本塁打"
                            workbook.Worksheets(0).Cells("AB" & row_model).Formula = "三塁打"
                            workbook.Worksheets(0).Cells("AC" & row_model).Formula = "二塁打"
                            workbook.Worksheets(0).Cells("AD" & row_model).Formula = "出塁率"
                            workbook.Worksheets(0).Cells("AE" & row_model).Formula = "試合数"
                            workbook.Worksheets(0).Cells("AF" & row_model).Formula = "通算成績番号"
                            row_model += 1

                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            vOLD_KEY = CStr(iDT.Rows(ROW).Item("チーム番号").ToString & "-" & iDT.Rows(ROW).Item("試合番号").ToString)
                            colIncrement = 0
                        End If
                        border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                        border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                        border.Weight = SpreadsheetGear.BorderWeight.Thin
                        BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model, 1, max_row)

                        colIncrement = colIncrement + 1
                        workbook.Worksheets(0).Cells("A" & row_model).Formula = colIncrement.ToString
                        workbook.Worksheets(0).Cells("B" & row_model).Formula = iDT.Rows(ROW).Item("試合番号").ToString
                        workbook.Worksheets(0).Cells("C" & row_model).Formula = iDT.Rows(ROW).Item("チーム番号").ToString
                        workbook.Worksheets(0).Cells("D" & row_model).Formula = iDT.Rows(ROW).Item("大会年度").ToString
                        workbook.Worksheets(0).Cells("E" & row_model).Formula = iDT.Rows(ROW).Item("捕殺計").ToString
                        workbook.Worksheets(0).Cells("F" & row_model).Formula = iDT.Rows(ROW).Item("刺殺計").ToString
                        workbook.Worksheets(0).Cells("G" & row_model).Formula = iDT.Rows(ROW).Item("失策計").ToString
                        ' The text format keeps the space-joined position list as written instead
                        ' of having it read as a number.
                        rows("H" & row_model).NumberFormat = "@"
                        workbook.Worksheets(0).Cells("H" & row_model).Formula = iDT.Rows(ROW).Item("位置").ToString
                        ' Number formats follow the shifted columns: 守備率 at I, 打撃率 at Z and 出塁率 at
                        ' AD all show three decimals.
                        rows("I" & row_model).NumberFormat = "0.000"
                        workbook.Worksheets(0).Cells("I" & row_model).Formula = iDT.Rows(ROW).Item("守備率").ToString
                        workbook.Worksheets(0).Cells("J" & row_model).Formula = iDT.Rows(ROW).Item("氏名").ToString
                        workbook.Worksheets(0).Cells("K" & row_model).Formula = iDT.Rows(ROW).Item("背番号").ToString
                        workbook.Worksheets(0).Cells("L" & row_model).Formula = iDT.Rows(ROW).Item("打席数計").ToString
                        workbook.Worksheets(0).Cells("M" & row_model).Formula = iDT.Rows(ROW).Item("打数計").ToString
                        workbook.Worksheets(0).Cells("N" & row_model).Formula = iDT.Rows(ROW).Item("安打計").ToString
                        workbook.Worksheets(0).Cells("O" & row_model).Formula = iDT.Rows(ROW).Item("得点計").ToString
                        workbook.Worksheets(0).Cells("P" & row_model).Formula = iDT.Rows(ROW).Item("打点計").ToString
                        workbook.Worksheets(0).Cells("Q" & row_model).Formula = iDT.Rows(ROW).Item("犠牲打バント計").ToString
                        workbook.Worksheets(0).Cells("R" & row_model).Formula = iDT.Rows(ROW).Item("犠牲打フライ計").ToString
                        workbook.Worksheets(0).Cells("S" & row_model).Formula = iDT.Rows(ROW).Item("四球計").ToString
                        workbook.Worksheets(0).Cells("T" & row_model).Formula = iDT.Rows(ROW).Item("死球計").ToString
                        workbook.Worksheets(0).Cells("U" & row_model).Formula = iDT.Rows(ROW).Item("三振計").ToString
                        workbook.Worksheets(0).Cells("V" & row_model).Formula = iDT.Rows(ROW).Item("盗塁計").ToString
                        workbook.Worksheets(0).Cells("W" & row_model).Formula = iDT.Rows(ROW).Item("残塁計").ToString
                        workbook.Worksheets(0).Cells("X" & row_model).Formula = iDT.Rows(ROW).Item("打撃妨害計").ToString
                        workbook.Worksheets(0).Cells("Y" & row_model).Formula = iDT.Rows(ROW).Item("出塁計").ToString
                        rows("Z" & row_model).NumberFormat = "0.000"
                        workbook.Worksheets(0).Cells("Z" & row_model).Formula = iDT.Rows(ROW).Item("打撃率").ToString
                        workbook.Worksheets(0).Cells("AA" & row_model).Formula = iDT.Rows(ROW).Item("本塁打計").ToString
                        workbook.Worksheets(0).Cells("AB" & row_model).Formula = iDT.Rows(ROW).Item("三塁打計").ToString
                        workbook.Worksheets(0).Cells("AC" & row_model).Formula = iDT.Rows(ROW).Item("二塁打計").ToString
                        rows("AD" & row_model).NumberFormat = "0.000"
                        workbook.Worksheets(0).Cells("AD" & row_model).Formula = iDT.Rows(ROW).Item("出塁率").ToString
                        workbook.Worksheets(0).Cells("AE" & row_model).Formula = iDT.Rows(ROW).Item("試合数計").ToString
                        workbook.Worksheets(0).Cells("AF" & row_model).Formula = iDT.Rows(ROW).Item("通算成績番号").ToString
                    Next
                ' Both pitching keys share one layout. The only differences are the hidden column
                ' B and the subtitle, which iType chooses inside the loop.
                Case "PrintReport_02", "PrintReport_05"
                    '投手（チーム全試合）
                    '投手（1試合）
                    worksheet.Cells("A:A").ColumnWidth = col_A
                    worksheet.Cells("B:D").ColumnWidth = col_B
                    ' 氏名 sits at E in the pitching layout, so E takes the wide col_I width and AC,
                    ' the last column, takes col_C.
                    worksheet.Cells("E:E").ColumnWidth = col_I
                    worksheet.Cells("F:AB").ColumnWidth = col_B
                    worksheet.Cells("AC:AC").ColumnWidth = col_C
                    If iType = "PrintReport_02" Then
                        ' A width of 0 hides column B, 試合番号, in the team-wide pitching sheet.
                        worksheet.Cells("B:B").ColumnWidth = 0
                    End If
                    column_end = ":" & "AC"
                    max_row = 30
                    For ROW As Integer = 0 To iDT.Rows.Count - 1
                        row_model += 1

                        If vOLD_KEY = String.Empty OrElse vOLD_KEY <> CStr((iDT.Rows(ROW).Item("チーム番号").ToString & "-" & iDT.Rows(ROW).Item("試合番号").ToString)) Then

                            rows.Font.Name = "ＭＳ ゴシック"
                            rows.Font.Size = 15

                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).Font.Name = "ＭＳ ゴシック"
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).Font.Bold = True
                            rows.Cells("A" & row_model & ":" & "Z" & (row_model + 1)).HorizontalAlignment = SpreadsheetGear.HAlign.Center
                            workbook.Worksheets(0).Cells("A" & row_model).Formula = "大会名：" & iDT.Rows(ROW).Item("大会名").ToString

                            row_model += 1
                            ' PrintReport_02 titles a block with 登録試合数 and PrintReport_05 with
                            ' 試合日, each taken from the block's first row.
                            If iType = "PrintReport_02" Then
                                workbook.Worksheets(0).Cells("A" & row_model).Formula = "投手の記録（チーム全試合)"
                                workbook.Worksheets(0).Cells("G" & row_model).Formula = "登録試合数：" & iDT.Rows(ROW).Item("登録試合数").ToString
                            Else
                                workbook.Worksheets(0).Cells("A" & row_model).Formula = "投手の記録（１試合)"
                                workbook.Worksheets(0).Cells("G" & row_model).Formula = "試合日：" & iDT.Rows(ROW).Item("試合日").ToString
                            End If
                            workbook.Worksheets(0).Cells("I" & row_model).Formula = iDT.Rows(ROW).Item("チーム名").ToString

                            row_model += 1
                            rows.Font.Size = 9
                            rows.Cells("A" & row_model & column_end & (row_model + 1)).Font.Name = "ＭＳ ゴシック"
                            rows.Cells("A" & row_model & column_end & (row_model + 1)).HorizontalAlignment = SpreadsheetGear.HAlign.CenterAcrossSelection
                            ' The last used column is AC (29) and max_row is 30, so AD's left edge
                            ' closes the table on the right.
                            BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model + 1, 1, max_row)
                            A_COLOR = rows.Cells("A" & row_model & column_end & row_model).Interior
                            A_COLOR.Color = System.Drawing.Color.Yellow

                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            ' G and H are merged in both header rows so that 投球回数 spans the
                            ' innings column and the thirds column.
                            workbook.Worksheets(0).Cells("G" & row_model & ":H" & row_model).Merge()
                            ' 被犠牲打 is merged over N:O, above the バント and フライ labels on the next
                            ' header row.
                            workbook.Worksheets(0).Cells("N" & row_model & ":O" & row_model).Merge()
                            workbook.Worksheets(0).Cells("N" & row_model).Formula = "被犠牲打"
                            border = rows.Cells("N" & row_model & ":O" & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            row_model += 1

                            BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model + 1, 1, max_row)
                            A_COLOR = rows.Cells("A" & row_model & column_end & row_model).Interior
                            A_COLOR.Color = System.Drawing.Color.Yellow
                            workbook.Worksheets(0).Cells("G" & row_model & ":H" & row_model).Merge()

                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin

                            workbook.Worksheets(0).Cells("A" & row_model).Formula = "No."
                            workbook.Worksheets(0).Cells("B" & row_model).Formula = "試合番号"
                            workbook.Worksheets(0).Cells("C" & row_model).Formula = "チーム番号"
                            workbook.Worksheets(0).Cells("D" & row_model).Formula = "大会年度"
                            workbook.Worksheets(0).Cells("E" & row_model).Formula = "氏名"
                            workbook.Worksheets(0).Cells("F" & row_model).Formula = "背番号"
                            workbook.Worksheets(0).Cells("G" & row_model).Formula = "投球回数"
                            workbook.Worksheets(0).Cells("I" & row_model).Formula = "打者"
                            workbook.Worksheets(0).Cells("J" & row_model).Formula = "打数"
                            workbook.Worksheets(0).Cells("K" & row_model).Formula = "被安打"
                            workbook.Worksheets(0).Cells("L" & row_model).Formula = "失点"
                            workbook.Worksheets(0).Cells("M" & row_model).Formula = "自責点"
                            workbook.Worksheets(0).Cells("N" & row_model).Formula = "バント"
                            workbook.Worksheets(0).Cells("O" & row_model).Formula = "フライ"
                            workbook.Worksheets(0).Cells("P" & row_model).Formula = "与四球"
                            workbook.Worksheets(0).Cells("Q" & row_model).Formula = "与死球"
                            workbook.Worksheets(0).Cells("R" & row_model).Formula = "奪三振"
                            workbook.Worksheets(0).Cells("S" & row_model).Formula = "被本塁打"
                            workbook.Worksheets(0).Cells("T" & row_model).Formula = "暴投"
                            workbook.Worksheets(0).Cells("U" & row_model).Formula = "不正投球"
                            workbook.Worksheets(0).Cells("V" & row_model).Formula = "打撃妨害"
                            workbook.Worksheets(0).Cells("W" & row_model).Formula = "投球数"
                            workbook.Worksheets(0).Cells("X" & row_model).Formula = "防御率"
                            workbook.Worksheets(0).Cells("Y" & row_model).Formula = "勝利数"
                            workbook.Worksheets(0).Cells("Z" & row_model).Formula = "敗戦数"
                            workbook.Worksheets(0).Cells("AA" & row_model).Formula = "勝利率"
                            workbook.Worksheets(0).Cells("AB" & row_model).Formula = "試合数"
                            workbook.Worksheets(0).Cells("AC" & row_model).Formula = "通算成績番号"
                            row_model += 1

                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin
                            border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                            border.Weight = SpreadsheetGear.BorderWeight.Thin

                            vOLD_KEY = CStr(iDT.Rows(ROW).Item("チーム番号").ToString & "-" & iDT.Rows(ROW).Item("試合番号").ToString)
                            colIncrement = 0
                        End If

                        border = rows.Cells("A" & row_model & column_end & row_model).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                        border.LineStyle = SpreadsheetGear.LineStyle.Continuous
                        border.Weight = SpreadsheetGear.BorderWeight.Thin

                        BORDER_LINE_TATE(workbookSet, workbook, worksheet, rows, row_model, row_model, 1, max_row)

                        colIncrement = colIncrement + 1
                        workbook.Worksheets(0).Cells("A" & row_model).Formula = colIncrement.ToString
                        workbook.Worksheets(0).Cells("B" & row_model).Formula = iDT.Rows(ROW).Item("試合番号").ToString
                        workbook.Worksheets(0).Cells("C" & row_model).Formula = iDT.Rows(ROW).Item("チーム番号").ToString
                        workbook.Worksheets(0).Cells("D" & row_model).Formula = iDT.Rows(ROW).Item("大会年度").ToString
                        workbook.Worksheets(0).Cells("E" & row_model).Formula = iDT.Rows(ROW).Item("氏名").ToString
                        workbook.Worksheets(0).Cells("F" & row_model).Formula = iDT.Rows(ROW).Item("背番号").ToString

                        ' G receives 回数 after the carry done in PrintReport_02. PrintReport_05
                        ' does no carry, so there G shows 回数 as the query returned it.
                        workbook.Worksheets(0).Cells("G" & row_model).Formula = iDT.Rows(ROW).Item("回数　投球").ToString
                        ' When no thirds remain, H is left blank; otherwise H shows the remainder
                        ' as a fraction such as "1／3" beside the whole innings in G.
                        If iDT.Rows(ROW).Item("n　投球").ToString = "0" Then
                            workbook.Worksheets(0).Cells("H" & row_model).Formula = ""
                        Else
                            workbook.Worksheets(0).Cells("H" & row_model).Formula = iDT.Rows(ROW).Item("n　投球").ToString & "／3"
                        End If
                        workbook.Worksheets(0).Cells("I" & row_model).Formula = iDT.Rows(ROW).Item("打者").ToString
                        workbook.Worksheets(0).Cells("J" & row_model).Formula = iDT.Rows(ROW).Item("打数").ToString
                        workbook.Worksheets(0).Cells("K" & row_model).Formula = iDT.Rows(ROW).Item("被安打").ToString
                        workbook.Worksheets(0).Cells("L" & row_model).Formula = iDT.Rows(ROW).Item("失点").ToString
                        workbook.Worksheets(0).Cells("M" & row_model).Formula = iDT.Rows(ROW).Item("自責点").ToString
                        workbook.Worksheets(0).Cells("N" & row_model).Formula = iDT.Rows(ROW).Item("被犠牲打バント").ToString
                        workbook.Worksheets(0).Cells("O" & row_model).Formula = iDT.Rows(ROW).Item("被犠牲打フライ").ToString
                        workbook.Worksheets(0).Cells("P" & row_model).Formula = iDT.Rows(ROW).Item("与四球").ToString
                        workbook.Worksheets(0).Cells("Q" & row_model).Formula = iDT.Rows(ROW).Item("与死球").ToString
                        workbook.Worksheets(0).Cells("R" & row_model).Formula = iDT.Rows(ROW).Item("奪三振").ToString
                        workbook.Worksheets(0).Cells("S" & row_model).Formula = iDT.Rows(ROW).Item("被本塁打").ToString
                        workbook.Worksheets(0).Cells("T" & row_model).Formula = iDT.Rows(ROW).Item("暴投").ToString
                        workbook.Worksheets(0).Cells("U" & row_model).Formula = iDT.Rows(ROW).Item("不正投球").ToString
                        workbook.Worksheets(0).Cells("V" & row_model).Formula = iDT.Rows(ROW).Item("打撃妨害").ToString
                        workbook.Worksheets(0).Cells("W" & row_model).Formula = iDT.Rows(ROW).Item("投球数").ToString
                        ' 防御率 shows two decimals, while 勝利率 further right shows three.
                        rows("X" & row_model).NumberFormat = "0.00"

                        Dim stk As Double
                        ' 防御率 is rounded to two places, with halves going away from zero: 3.125
                        ' becomes 3.13. Text that does not parse in the current culture, including
                        ' an empty value, is written as 0.
                        If Double.TryParse(iDT.Rows(ROW).Item("防御率").ToString, stk) Then
                            stk = Double.Parse(iDT.Rows(ROW).Item("防御率").ToString)
                            stk = Math.Round(stk, 2, MidpointRounding.AwayFromZero)
                            workbook.Worksheets(0).Cells("X" & row_model).Formula = stk.ToString
                        Else
                            workbook.Worksheets(0).Cells("X" & row_model).Formula = "0"
                        End If

                        workbook.Worksheets(0).Cells("Y" & row_model).Formula = iDT.Rows(ROW).Item("勝利数").ToString
                        workbook.Worksheets(0).Cells("Z" & row_model).Formula = iDT.Rows(ROW).Item("敗戦数").ToString
                        rows("AA" & row_model).NumberFormat = "0.000"
                        ' 勝利率 is written as the query supplies it, after the 0.000 format has been
                        ' applied to the cell.
                        workbook.Worksheets(0).Cells("AA" & row_model).Formula = iDT.Rows(ROW).Item("勝利率").ToString
                        ' In PrintReport_02 this is the personal game count looked up with 区分 2.
                        ' In PrintReport_05 it is the query's own value.
                        workbook.Worksheets(0).Cells("AB" & row_model).Formula = iDT.Rows(ROW).Item("試合数").ToString
                        workbook.Worksheets(0).Cells("AC" & row_model).Formula = iDT.Rows(ROW).Item("通算成績番号").ToString
                    Next

            End Select

            Select Case iType
                ' The sheet name follows the report key; an unknown key keeps the default name.
                Case "PrintReport_01" : worksheet.Name = "チーム　打撃・守備"
                Case "PrintReport_04" : worksheet.Name = "１試合　打撃守備"
                Case "PrintReport_02" : worksheet.Name = "チーム　投手"
                Case "PrintReport_05" : worksheet.Name = "１試合　投手"
            End Select
            ' The OpenXMLWorkbook format matches the .xlsx filter in the save dialog. Excel is
            ' then started visibly and opens the saved file, and that instance is left running for
            ' the user.
            workbook.SaveAs(iFileName, SpreadsheetGear.FileFormat.OpenXMLWorkbook)
            ' A new Excel instance is created through COM interop on every export. It is separate
            ' from SpreadsheetGear, which only builds and writes the file.
            Dim objExcel As New Excel.ApplicationClass
            Dim myBook As Excel.Workbooks
            myBook = objExcel.Workbooks
            objExcel.Visible = True
            ' Open takes the same path the workbook was saved to. If creating or driving Excel
            ' throws, the Catch shows the message, but the file has already been saved by then.
            myBook.Open(iFileName)
        Catch ex As Exception
            ' The message uses the Information style. Control then returns normally to the calling
            ' PrintReport method, which goes on to return True.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information)
        End Try
    End Sub
    'ＥＸＣＥＬのシートのフォーマット終了後に罫線を設定  
    Private Sub BORDER_LINE_TATE(ByRef workbookSet As SpreadsheetGear.IWorkbookSet, ByRef workbook As SpreadsheetGear.IWorkbook, ByRef worksheet As SpreadsheetGear.IWorksheet, ByRef cells As SpreadsheetGear.IRange, ByVal iGYO_START As Integer, ByVal iGYO_END As Integer, ByVal iRETSU_START As Integer, ByVal iRETSU_END As Integer)
        Dim column_index As String   '列記号
        Dim border As SpreadsheetGear.IBorder
        ' Only columns 1 to 33 (A to AG) are mapped. A column outside that range leaves border
        ' unassigned, so iRETSU_END must stay at 33 or below.
        For column As Integer = iRETSU_START To iRETSU_END
            ' Each case turns the column number into its letter, from 1 for A up to 33 for AG, and
            ' takes the left edge of that column's range.
            Select Case column
                Case 1 : border = cells("A" & iGYO_START & ":" & "A" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 2 : border = cells("B" & iGYO_START & ":" & "B" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 3 : border = cells("C" & iGYO_START & ":" & "C" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 4 : border = cells("D" & iGYO_START & ":" & "D" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 5 : border = cells("E" & iGYO_START & ":" & "E" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 6 : border = cells("F" & iGYO_START & ":" & "F" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 7 : border = cells("G" & iGYO_START & ":" & "G" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 8 : border = cells("H" & iGYO_START & ":" & "H" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 9 : border = cells("I" & iGYO_START & ":" & "I" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 10 : border = cells("J" & iGYO_START & ":" & "J" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 11 : border = cells("K" & iGYO_START & ":" & "K" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 12 : border = cells("L" & iGYO_START & ":" & "L" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 13 : border = cells("M" & iGYO_START & ":" & "M" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 14 : border = cells("N" & iGYO_START & ":" & "N" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 15 : border = cells("O" & iGYO_START & ":" & "O" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 16 : border = cells("P" & iGYO_START & ":" & "P" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 17 : border = cells("Q" & iGYO_START & ":" & "Q" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 18 : border = cells("R" & iGYO_START & ":" & "R" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 19 : border = cells("S" & iGYO_START & ":" & "S" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 20 : border = cells("T" & iGYO_START & ":" & "T" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 21 : border = cells("U" & iGYO_START & ":" & "U" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 22 : border = cells("V" & iGYO_START & ":" & "V" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 23 : border = cells("W" & iGYO_START & ":" & "W" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 24 : border = cells("X" & iGYO_START & ":" & "X" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 25 : border = cells("Y" & iGYO_START & ":" & "Y" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 26 : border = cells("Z" & iGYO_START & ":" & "Z" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 27 : border = cells("AA" & iGYO_START & ":" & "AA" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 28 : border = cells("AB" & iGYO_START & ":" & "AB" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 29 : border = cells("AC" & iGYO_START & ":" & "AC" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 30 : border = cells("AD" & iGYO_START & ":" & "AD" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 31 : border = cells("AE" & iGYO_START & ":" & "AE" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 32 : border = cells("AF" & iGYO_START & ":" & "AF" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 33 : border = cells("AG" & iGYO_START & ":" & "AG" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
            End Select
            border.LineStyle = SpreadsheetGear.LineStyle.Continuous
            border.Weight = SpreadsheetGear.BorderWeight.Thin
        Next
    End Sub
    ''' <summary>
    ''' エクセル保存ダイアログの表示
    ''' </summary>
    ''' <param name="pFileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveFileDialog(ByRef pFileName As String) As Boolean
        ' Returns True with the chosen full path in pFileName on OK. On cancel, pFileName keeps
        ' the value passed in. OverwritePrompt asks before an existing file is replaced.
        Dim ret As Boolean = False

        Dim SfDialog As New System.Windows.Forms.SaveFileDialog

        With SfDialog
            .Title = "ファイルの保存"
            ' The timestamped default name is preset in the dialog, and the user can change it
            ' before pressing OK.
            .FileName = pFileName
            .Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.xlsx;*.XLSX"
            .FilterIndex = 2                            '初期 Excelﾌｧｲﾙ(*.xlsx)
            ' RestoreDirectory puts the process's current directory back after the dialog closes,
            ' so browsing to another folder does not change it for the rest of the program.
            .RestoreDirectory = True                    '前回指定フォルダを復元
            .ShowHelp = False                           'ヘルプ表示
            .OverwritePrompt = True                     '重複ファイル存在確認
            ' CheckPathExists makes the dialog refuse a path whose folder does not exist, so OK
            ' comes back only with an existing folder.
            .CheckPathExists = True                     '指定パスの存在確認

        End With

        ' ShowDialog blocks until the user closes the dialog, so the export waits here for the
        ' chosen path.
        If SfDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ret = True
            pFileName = SfDialog.FileName
        Else
            ret = False
        End If

        ' The dialog is disposed whether the user saved or cancelled.
        SfDialog.Dispose()
        SfDialog = Nothing

        Return ret

    End Function

#End Region

#Region " IDisposable Support "
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには


    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に挿入します。
        Dispose(True)
        ' SuppressFinalize tells the runtime not to run a finalizer for this instance, because
        ' disposal has already been done.
        GC.SuppressFinalize(Me)
    End Sub
#End Region


End Class
